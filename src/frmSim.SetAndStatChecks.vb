' Works out and displays the results of a character build picked on the form. checkSetRefine finds
' the lowest refine level among the four armor pieces and shows the matching set-bonus text.
' Choosing an entry in lstCharacters passes a code string to setNiceCode, fills the name and
' server from the entry's text, and then runs btnLoadCode_Click. The stat handler checks whether
' level, job and hero status fit together and compares the points spent with the points the level
' allows. The shared LOCK flag stops event-driven runs of the stat handler from re-entering while
' another one is active.
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region "SetBonus"
    Private Sub checkSetRefine()
        ' The set bonus depends on the weakest piece, so SetLevel starts at the suit value and
        ' drops to any lower helm, gauntlet or boot value. For example, refines of 8, 6, 9 and 7
        ' give a set level of 6.
        Dim SetLevel As Integer = lstSuitRefine.SelectedItem.Value
        Dim h As Integer = lstHelmRefine.SelectedItem.Value
        Dim g As Integer = lstGauntRefine.SelectedItem.Value
        Dim b As Integer = lstBootRefine.SelectedItem.Value

        If h < SetLevel Then SetLevel = h
        If g < SetLevel Then SetLevel = g
        If b < SetLevel Then SetLevel = b

        ' Levels 0 to 2 clear the label. A value outside 0 to 10 matches no case and leaves the
        ' previous text in place.
        Select Case SetLevel
            Case 0, 1, 2
                lblSetEffects.Text = ""
            Case 3
                lblSetEffects.Text = "Set: Hit Rate +5%, Block +3%, Magic +3%"
            Case 4
                lblSetEffects.Text = "Set: Hit Rate +10%, Block +3%, Magic +4%"
            Case 5
                lblSetEffects.Text = "Set: HP + 5%, All Stats +1, Hit Rate +10%, Block +3%, Magic +5%"
            Case 6
                lblSetEffects.Text = "Set: HP + 5%, All Stats +1, Hit Rate +20%, Block +6%, Magic +6%"
            Case 7
                lblSetEffects.Text = "Set: HP + 5%, All Stats +1, Hit Rate +20%, Block +6%, Magic +7%"
            Case 8
                lblSetEffects.Text = "Set: HP + 10%, All Stats +2, Hit Rate +30%, Block +10%, Magic +8%"
            Case 9
                lblSetEffects.Text = "Set: HP + 10%, All Stats +2, Hit Rate +30%, Block +10%, Magic +9%"
            Case 10
                lblSetEffects.Text = "Set: HP + 20%, All Stats +3, Hit Rate +45%, Block +15%, Magic +10%"
        End Select
    End Sub
#End Region

#Region "StatChanged"
    Private Sub lstCharacters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCharacters.SelectedIndexChanged
        Select Case CInt(lstCharacters.SelectedItem.Value)
            Case 0
                ' Index value 0 loads nothing and skips the name/server parsing and the code load
                ' below.
                Return
            Case 1 'dummy
                setNiceCode("--------4--------------------------------v1------------------------------f----------------f---2---------------------------------------L8-------------------------------------------------------------------")
            Case 2
                setNiceCode("Km-vfPb-Dif7-0A2Dv2AhE-05D0j0D0D0-------H4bc-N0---------bR9c-wawyo3-----vwJj-y8u2-86yMaNEs10wahE5jMxUcBQhgTnd9kOYzip51--LrdCOj0A--LPpk-----")
            Case 3
                setNiceCode("lC-v7-vy1-f9-0Ah8j0AhEP6-40D4b0D0-------L32-----------------------------vwhN9Xz35-ndCOaj9rw2vajl6y9izg66x-w543hMrf9QxQr------------I0lvpg--")
            Case 4
                setNiceCode("qC--p4vhEFh9-0Ah9j0AhEj0A60D0b0D0-------f440-z8-------------------------Lf2-------nKSW5hQIf2v5hQ8F9izMQ42--bfHyw8-1------------------jPm1-------ccccc--------------")
            Case 5
                setNiceCode("Ws1vm-vBDFhE-0AhEj0AhEj0AFFFFFFFFFFFFF-4T3hw9o9-------------------------zgNF9U7---86yhbh-vgh2bhh4y9irMly1--fb7jhIncDr2--LrdCOUbAh--9cP2-n--")
            Case 6
                setNiceCode("6CXvljv21-f1-pxh840AhEj--40D4b0D4-------41---jH2A71---------------------vw1-------nI-vab-rg1vaF54y7iPfO5---b4A4Vnj16EU---------------jV31--")
            Case 7
                setNiceCode("PF4DbD1---b8-Nvh850whEP9E8QEAE0---------zB2v0-----------v----q7A2-------f1dv0-----8AhE9f-b12v9f-4iHn9Ajf2--443kMrh8R2CI---------hE49-b2-f--")
            Case 8
                setNiceCode("kNHz7D3---fD-05fDFAV1----j-D0jA2--------jj1-----------------------------LfA2------8Ahv50-Hf1v50-4hHn9A4----b085OYvgUz2----bCOUrdi----b2----")
            Case 9
                setNiceCode("bNH4-44---fb-45bD02A2------D0------------41v9---------------------------LLzw9-----8Ahv5BnHL-v5B4zgHn9A4----b08S36AiFk1---ndCOUbA-----b2----")
            Case Else
                ' For entries past the fixed presets, lstCharDummy is kept at the same index, so
                ' its item's text serves as the code for that character.
                lstCharDummy.SelectedIndex = lstCharacters.SelectedIndex
                setNiceCode(lstCharDummy.SelectedItem.ToString)
        End Select

        ' Only entries after the first two have text in the form "Name (Job, Server)". The name is
        ' the text before " (" and the server is the text between ", " and ")".
        If lstCharacters.SelectedIndex > 1 Then
            txtName.Text = Split(lstCharacters.Text, " (")(0)
            lstServer.Text = Split(Split(lstCharacters.Text, ", ")(1), ")")(0)
        End If

        ' Runs after setNiceCode so the load button's handler works on the code string just set.
        btnLoadCode_Click(Nothing, Nothing)
    End Sub

    Private Sub lstCharacter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGender.SelectedIndexChanged, lstINT.SelectedIndexChanged, lstDEX.SelectedIndexChanged, lstSTA.SelectedIndexChanged, lstSTR.SelectedIndexChanged, lstHero.SelectedIndexChanged, lstJob.SelectedIndexChanged, lstLevel.SelectedIndexChanged
        ' A run started by a control event sets LOCK, so any other event-driven run returns at
        ' once until LOCK is cleared. A call with a Nothing sender always runs and leaves LOCK
        ' unchanged.
        If LOCK AndAlso Not sender Is Nothing Then Return
        If Not sender Is Nothing Then LOCK = True

        Dim iLevel, iJob, iHero, iBonusStats, iSTR, iSTA, iDEX, iINT As Integer

        iLevel = lstLevel.SelectedItem.Value
        iJob = lstJob.SelectedItem.Value
        iHero = lstHero.SelectedItem.Value
        iSTR = lstSTR.SelectedItem.Value
        iSTA = lstSTA.SelectedItem.Value
        iDEX = lstDEX.SelectedItem.Value
        iINT = lstINT.SelectedItem.Value

        Dim iTotalStats As Integer = iSTR + iSTA + iDEX + iINT
        Dim iStatsLeft As Integer
        ' Base points are 60 plus 2 per level after the first. For example, level 60 gives 59*2+60
        ' = 178.
        iBonusStats = ((iLevel - 1) * 2) + 60

        lblStatWarning.Text = "" 'errorchecking

        Select Case iJob
            Case 0 'vags
                If iLevel > 15 Then lblStatWarning.Text &= "Warning: Vagrants cannot be over level 15." & vbCrLf
                If iHero > 0 Then lblStatWarning.Text &= "Warning: Vagrants cannot be masters or heroes." & vbCrLf
            Case 1, 2, 3, 4 '1stJob
                If iLevel < 15 OrElse iLevel > 60 Then lblStatWarning.Text &= "Warning: Level does not match job choice." & vbCrLf
            Case 5, 6, 7, 8, 9, 10, 11, 12 '2ndJob
                If iLevel < 60 Then lblStatWarning.Text &= "Warning: Level does not match job choice." & vbCrLf
        End Select

        Select Case iHero
            Case 0 'normal
                If iLevel > 120 Then lblStatWarning.Text &= "Warning: Only heroes are level 121." & vbCrLf
            Case 1 'masters
                If iLevel < 60 OrElse iLevel > 120 Then lblStatWarning.Text &= "Warning: Level does not match master status." & vbCrLf
                ' Masters get one extra point per level above 60. At level 100 the total is
                ' 99*2+60+40 = 298.
                iBonusStats += Math.Max(0, iLevel - 60)
            Case 2 'heros
                If iLevel < 121 Then lblStatWarning.Text &= "Warning: Heroes are level 121." & vbCrLf
                ' Heroes also get a flat 12. At level 121 the total is 120*2+60+61+12 = 373.
                iBonusStats += Math.Max(0, iLevel - 60) + 12
        End Select

        iStatsLeft = iBonusStats - iTotalStats

        ' A total of exactly zero adds no message, so a fully and correctly spent build shows only
        ' the level or job warnings, if any.
        Select Case iStatsLeft
            Case Is > 0
                lblStatWarning.Text &= "You have " & iStatsLeft.ToString & " stat points left over." & vbCrLf
            Case Is < 0
                lblStatWarning.Text &= "You used " & (-iStatsLeft).ToString & " stat points too many." & vbCrLf
        End Select

        ' Only event-driven runs call runCharacterCheck and release LOCK. Direct calls with
        ' Nothing only refresh the warning text.
        If sender IsNot Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
#End Region

End Class
