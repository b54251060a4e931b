''' <summary>
''' Opens the main window through Sim.Open and checks what it shows at once: its nine tabs and fixed
''' texts, every list filled with a new level 1 Vagrant chosen, and the link label handing its
''' address to the desktop. The link test accepts either outcome described in its summary.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithItsTabsAndTexts()
        Using f = Sim.Open()
            Assert.True(f.Visible)
            Dim names = f.tabSections.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray()
            Assert.Equal(9, names.Length)
            Assert.Equal("Introduction", names(0))
            Assert.Equal("Credits", names(8))
            Assert.Contains("How to use", f.Label4.Text)
            Assert.Contains("Simulator", f.txtAbout.Text)
            Assert.NotNull(f.Icon)
            Assert.NotNull(f.picGraphic.Image)
        End Using
    End Sub

    <Fact>
    Public Sub WindowOpensWithEveryListFilledAndANewCharacter()
        Using f = Sim.Open()
            ' lstMobs and txtName are left out, so every other combo box must hold at least one
            ' item after Load.
            Dim empty = Sim.AllControls(f).OfType(Of ComboBox)().Where(Function(c) c.Items.Count = 0 AndAlso c IsNot f.lstMobs AndAlso c IsNot f.txtName).Select(Function(c) c.Name).ToArray()
            Assert.Empty(empty)
            Assert.Equal(121, f.lstLevel.Items.Count)
            Assert.Equal("1", f.lstLevel.SelectedItem.Value)
            Assert.Equal("Vagrant", f.lstJob.Text)
            For Each stat In {f.lstSTR, f.lstSTA, f.lstDEX, f.lstINT}
                Assert.Equal("15", stat.SelectedItem.Value)
            Next
            Assert.Equal("Custom code...", f.lstCharacters.Text)
            Dim rows = CType(Sim.GetField(f, "bonusText"), TextBox())
            Assert.Equal(74, rows.Length)
            ' Row 0 is skipped; every other row must sit on the Manual Bonus tab, where the other
            ' tests type bonuses by attribute id.
            Assert.True(rows.Skip(1).All(Function(t) t.Parent Is f.tabManBonus))
        End Using
    End Sub

    ''' <summary>
    ''' Mono hands a URL to xdg-open (stubs/xdg-open here) where its build allows that; Debian's
    ''' Mono refuses the hand-over and Process.Start throws, and then the link stays unvisited.
    ''' </summary>
    <Fact>
    Public Sub LinkLabelOpensItsAddressThroughTheDesktop()
        Dim log = IO.Path.GetTempFileName()
        ' The log path is set before the click, and the stub's logged address is read back when
        ' the hand-over succeeds.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using f = Sim.Open()
            Dim refused As Boolean = False
            Try
                Sim.CallPrivate(f, "LinkLabel1_LinkClicked", f.LinkLabel1, Nothing)
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is ComponentModel.Win32Exception
                refused = True
            End Try
            If refused Then
                Assert.False(f.LinkLabel1.LinkVisited)
            Else
                Assert.True(f.LinkLabel1.LinkVisited)
                Assert.Equal("http://community-chat.example/", IO.File.ReadAllText(log).Trim())
            End If
        End Using
    End Sub
End Class
