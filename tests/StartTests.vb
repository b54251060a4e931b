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

    ''' <summary>
    ''' Mono hands a URL to xdg-open (stubs/xdg-open here) where its build allows that; Debian's
    ''' Mono refuses the hand-over and Process.Start throws, and then the link stays unvisited.
    ''' </summary>
    <Fact>
    Public Sub LinkLabelOpensItsAddressThroughTheDesktop()
        Dim log = IO.Path.GetTempFileName()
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
