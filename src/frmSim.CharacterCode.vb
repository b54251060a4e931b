Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads txtCharacterCode into the form: version 0 (the preset codes) when it is shorter than
    ''' 203 characters, else version 1. LOCK is held throughout, so the events that setting the
    ''' lists raises return at once, and runCharacterCheck runs once at the end. A code that can't
    ''' be read (empty, or an index beyond its list) says so in lblCodeWarning and leaves the
    ''' character as it was: a list's entries are only known once the fields it follows are set,
    ''' so the character is put back from its own code.
    ''' </summary>
    Private Sub btnLoadCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadCode.Click
        If LOCK AndAlso sender IsNot Nothing Then Exit Sub
        ' lstCharacters_SelectedIndexChanged calls this with Nothing, also while Load holds LOCK,
        ' so the lock is handed back as it was found.
        Dim wasLocked As Boolean = LOCK
        LOCK = True

        Dim code As String = txtCharacterCode.Text
        Dim oldCode As String = getCharacterCode()
        Try
            ' An empty code would read as all zeros.
            If code = "" Then Throw New ArgumentOutOfRangeException("txtCharacterCode")
            codeCharacter(New codizer(code), True, If(code.Length < 203, 0, 1))
            lblCodeWarning.Text = ""
            runCharacterCheck()
        Catch ex As ArgumentOutOfRangeException
            ' The code box keeps the code that failed.
            codeCharacter(New codizer(oldCode), True, 1)
            lblCodeWarning.Text = "This character code can't be read: it is empty or names an entry its list doesn't have."
        Finally
            LOCK = wasLocked
        End Try
    End Sub

    ''' <summary>
    ''' The current character as a character code (version 1 of the layout).
    ''' </summary>
    Private Function getCharacterCode() As String
        Dim cd As New codizer()
        codeCharacter(cd, False, 1)
        ' A version-1 code takes at least 38 chunks (203 characters), as the "Start a new
        ' character!" code does, which is how a reader tells it from version 0.
        For a As Integer = 1 To 32
            cd.AddBoolean(False)
        Next
        Return cd.ToString()
    End Function

    ''' <summary>
    ''' Reads (reading True) or writes every field of a character code in the order of the layout.
    ''' Version 1 is version 0 with an 8-bit field of value 1 after the stats and, after the
    ''' Limited tab, the controls version 0 lacks. A list's field holds its SelectedIndex unless
    ''' said. While reading, the lists a field depends on are rebuilt before it is read, and an
    ''' index beyond its list throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub codeCharacter(ByVal cd As codizer, ByVal reading As Boolean, ByVal version As Integer)
        codeList(cd, reading, 1, lstGender)
        codeList(cd, reading, 7, lstLevel)
        codeList(cd, reading, 4, lstJob)
        codeList(cd, reading, 2, lstHero)
        ' A stat's index is the stat - 15.
        codeList(cd, reading, 9, lstSTR, lstSTA, lstDEX, lstINT)
        If version = 1 Then codeNumber(cd, reading, 1, 8)
        If reading Then
            buildJobStuff()
            fillAllBuffs()
        End If

        codeList(cd, reading, 4, lstSkillV1, lstSkillV2, lstSkillV3)
        codeList(cd, reading, 5, lstSkillF1, lstSkillF2, lstSkillF3, lstSkillF4, lstSkillF5, lstSkillF6, lstSkillF7, lstSkillF8, lstSkillF9, lstSkillF10, lstSkillF11, lstSkillF12, lstSkillF13, lstSkillF14, lstSkillF15, lstSkillF16, lstSkillF17, lstSkillF18)
        codeList(cd, reading, 4, lstSkillS1, lstSkillS2, lstSkillS3, lstSkillS4, lstSkillS5, lstSkillS6, lstSkillS7, lstSkillS8, lstSkillS9, lstSkillS10, lstSkillS11, lstSkillS12, lstSkillS13, lstSkillS14, lstSkillS15, lstSkillS16, lstSkillS17, lstSkillS18, lstSkillS19, lstSkillS20, lstSkillS21)
        codeList(cd, reading, 3, lstSkillE1, lstSkillE2)

        ' Main hand, then the off hand, whose list follows the main hand.
        codeList(cd, reading, 8, lstPriName)
        If reading Then lstPriName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstPriRefine)
        codeStatting(cd, reading, lstPriStatType1, lstPriStatVal1, lstPriStatType2, lstPriStatVal2)
        codeElement(cd, reading, lstPriEleType, lstPriEleRefine)
        codeAwake(cd, reading, version, lstPriAwakeType1, lstPriAwakeVal1)
        codeAwake(cd, reading, version, lstPriAwakeType2, lstPriAwakeVal2)
        codeAwake(cd, reading, version, lstPriAwakeType3, lstPriAwakeVal3)
        codeWeaponSocket(cd, reading, lstPriSockType1, lstPriSockVal1)
        codeWeaponSocket(cd, reading, lstPriSockType2, lstPriSockVal2)
        codeWeaponSocket(cd, reading, lstPriSockType3, lstPriSockVal3)
        codeWeaponSocket(cd, reading, lstPriSockType4, lstPriSockVal4)
        codeWeaponSocket(cd, reading, lstPriSockType5, lstPriSockVal5)
        ' The description follows the refine and the gems.
        If reading Then lstPriRefine_SelectedIndexChanged(Nothing, Nothing)

        codeList(cd, reading, 8, lstSecName)
        If reading Then lstSecName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstSecRefine)
        codeStatting(cd, reading, lstSecStatType1, lstSecStatVal1, lstSecStatType2, lstSecStatVal2)
        codeElement(cd, reading, lstSecEleType, lstSecEleRefine)
        codeAwake(cd, reading, version, lstSecAwakeType1, lstSecAwakeVal1)
        codeAwake(cd, reading, version, lstSecAwakeType2, lstSecAwakeVal2)
        codeAwake(cd, reading, version, lstSecAwakeType3, lstSecAwakeVal3)
        codeWeaponSocket(cd, reading, lstSecSockType1, lstSecSockVal1)
        codeWeaponSocket(cd, reading, lstSecSockType2, lstSecSockVal2)
        codeWeaponSocket(cd, reading, lstSecSockType3, lstSecSockVal3)
        codeWeaponSocket(cd, reading, lstSecSockType4, lstSecSockVal4)
        codeWeaponSocket(cd, reading, lstSecSockType5, lstSecSockVal5)
        If reading Then lstSecRefine_SelectedIndexChanged(Nothing, Nothing)

        codeList(cd, reading, 8, lstSuitName)
        If reading Then lstSuitName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstSuitRefine)
        If reading Then lstSuitRefine_SelectedIndexChanged(Nothing, Nothing)
        codeStatting(cd, reading, lstSuitStatType1, lstSuitStatVal1, lstSuitStatType2, lstSuitStatVal2)
        codeElement(cd, reading, lstSuitEleType, lstSuitEleRefine)
        codeAwake(cd, reading, version, lstSuitAwakeType1, lstSuitAwakeVal1)
        codeAwake(cd, reading, version, lstSuitAwakeType2, lstSuitAwakeVal2)
        codeAwake(cd, reading, version, lstSuitAwakeType3, lstSuitAwakeVal3)
        codeSuitSocket(cd, reading, lstSuitSockType1, lstSuitSockVal1)
        codeSuitSocket(cd, reading, lstSuitSockType2, lstSuitSockVal2)
        codeSuitSocket(cd, reading, lstSuitSockType3, lstSuitSockVal3)
        codeSuitSocket(cd, reading, lstSuitSockType4, lstSuitSockVal4)

        codeList(cd, reading, 8, lstHelmName)
        If reading Then lstHelmName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstHelmRefine)
        If reading Then lstHelmRefine_SelectedIndexChanged(Nothing, Nothing)
        codeStatting(cd, reading, lstHelmStatType1, lstHelmStatVal1, lstHelmStatType2, lstHelmStatVal2)
        codeList(cd, reading, 8, lstGauntName)
        If reading Then lstGauntName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstGauntRefine)
        If reading Then lstGauntRefine_SelectedIndexChanged(Nothing, Nothing)
        codeStatting(cd, reading, lstGauntStatType1, lstGauntStatVal1, lstGauntStatType2, lstGauntStatVal2)
        codeList(cd, reading, 8, lstBootName)
        If reading Then lstBootName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstBootRefine)
        If reading Then lstBootRefine_SelectedIndexChanged(Nothing, Nothing)
        codeStatting(cd, reading, lstBootStatType1, lstBootStatVal1, lstBootStatType2, lstBootStatVal2)

        codeList(cd, reading, 3, lstNecklaceName)
        codeList(cd, reading, 5, lstNecklaceRefine)
        If reading Then lstNecklaceName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 3, lstEar1Name)
        codeList(cd, reading, 4, lstEar1Refine)
        If reading Then lstEar1Name_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 3, lstEar2Name)
        codeList(cd, reading, 4, lstEar2Refine)
        If reading Then lstEar2Name_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 3, lstRing1Name)
        If reading Then setRing(lstRing1Name, lstRing1Refine, lblRing1Desc)
        codeList(cd, reading, 5, lstRing1Refine)
        If reading Then getRing(lstRing1Name, lstRing1Refine, lblRing1Desc)
        codeList(cd, reading, 3, lstRing2Name)
        If reading Then setRing(lstRing2Name, lstRing2Refine, lblRing2Desc)
        codeList(cd, reading, 5, lstRing2Refine)
        If reading Then getRing(lstRing2Name, lstRing2Refine, lblRing2Desc)
        codeList(cd, reading, 5, lstMaskName)
        If reading Then lstMaskName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 7, lstCloakName)
        If reading Then lstCloakName_SelectedIndexChanged(Nothing, Nothing)
        codeBless(cd, reading, lstCloakBlessType, lstCloakBlessVal)
        codeBless(cd, reading, lstSuitBlessType, lstSuitBlessVal)
        ' Four bits the preset codes set to no control known today.
        codeNumber(cd, reading, 0, 4)

        ' A buff's level list (its index is the level - 1) is built for the buff by checkBuffs.
        codeList(cd, reading, 5, lstBuff1, lstBuff2, lstBuff3, lstBuff4, lstBuff5, lstBuff6, lstBuff7, lstBuff8, lstBuff9, lstBuff10, lstBuff11, lstBuff12, lstBuff13, lstBuff14)
        If reading Then checkBuffs()
        codeList(cd, reading, 5, lstBuffLv1, lstBuffLv2, lstBuffLv3, lstBuffLv4, lstBuffLv5, lstBuffLv6, lstBuffLv7, lstBuffLv8, lstBuffLv9, lstBuffLv10, lstBuffLv11, lstBuffLv12, lstBuffLv13, lstBuffLv14)

        ' Each pet tier's list follows the pet and the tier above it.
        codeList(cd, reading, 3, lstPetName)
        If reading Then lstPetName_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 1, lstPetD)
        codeList(cd, reading, 2, lstPetC)
        If reading Then lstPetC_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 3, lstPetB)
        If reading Then lstPetB_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 3, lstPetA)
        If reading Then lstPetA_SelectedIndexChanged(Nothing, Nothing)
        codeList(cd, reading, 4, lstPetS)

        ' The Limited tab: a bit every code sets (no control known), the linkers, then the boxes in
        ' their tab order, which the presets bear out: the ticket (checked by default) is the one
        ' box of the new character, Delmar's are the two INT medicines.
        codeNumber(cd, reading, 1, 1)
        txtLinkers.Value = codeNumber(cd, reading, txtLinkers.Value, 4)
        codeCheck(cd, reading, chkTicket, chkAmp1, chkAmp2, chkAmp3, chkUpcut, chkMedDEX, chkSMedSTA, chkMedSTA, chkSMedSTR, chkMedSTR, chkEel, chkHamstern, chkVelocity, chkMedMAtk, chkSMedINT, chkMedINT, chkSMedDEX, chkMedEvade, chkMedDef, chkMedHitRate, chkSMedDef, chkMedResist, chkMedCritRate, chkBeauDK, chkMedCritDmg, chkBlueBalloon, chkMedASpd, chkMedMP, chkBeauSM, chkSkyBlueCC, chkMedMotion, chkBeauFL, chkPinkBalloon, chkGreenCC, chkYellowBalloon, chkBlueCC, chkPinkCC, chkRedCC, chkOrangeCC, chkYellowCC, chkPurpleCC, chkWhiteCC, chkGrayCC, chkLinkAttack, chkLord, chkSugar, chkFlash, chkFUN, chkFOR, chkFLY, chkExpand, chkPumpkin)
        If version = 0 Then Exit Sub

        ' What version 0 lacks.
        codeAwake(cd, reading, version, lstHatAwakeType1, lstHatAwakeVal1)
        codeAwake(cd, reading, version, lstHatAwakeType2, lstHatAwakeVal2)
        codeAwake(cd, reading, version, lstHatAwakeType3, lstHatAwakeVal3)
        codeAwake(cd, reading, version, lstGauntAwakeType1, lstGauntAwakeVal1)
        codeAwake(cd, reading, version, lstGauntAwakeType2, lstGauntAwakeVal2)
        codeAwake(cd, reading, version, lstGauntAwakeType3, lstGauntAwakeVal3)
        codeAwake(cd, reading, version, lstBootAwakeType1, lstBootAwakeVal1)
        codeAwake(cd, reading, version, lstBootAwakeType2, lstBootAwakeVal2)
        codeAwake(cd, reading, version, lstBootAwakeType3, lstBootAwakeVal3)
        codeBless(cd, reading, lstSuitBlessType0, lstSuitBlessVal0)
        codeBless(cd, reading, lstSuitBlessType1, lstSuitBlessVal1)
        codeBless(cd, reading, lstSuitBlessType2, lstSuitBlessVal2)
        codeAwake(cd, reading, version, lstPetAwakenType1, lstPetAwakenVal1)
        codeAwake(cd, reading, version, lstPetAwakenType2, lstPetAwakenVal2)
        codeAwake(cd, reading, version, lstPetAwakenType3, lstPetAwakenVal3)
        codeBless(cd, reading, lstCSPetAwakenType1, lstCSPetAwakenVal1)
        codeBless(cd, reading, lstCSPetAwakenType2, lstCSPetAwakenVal2)
        codeBless(cd, reading, lstCSPetAwakenType3, lstCSPetAwakenVal3)
        codeList(cd, reading, 3, lstCardTypePri0, lstCardValPri0, lstCardTypePri1, lstCardValPri1, lstCardTypePri2, lstCardValPri2, lstCardTypePri3, lstCardValPri3, lstCardTypePri4, lstCardValPri4, lstCardTypePri5, lstCardValPri5, lstCardTypePri6, lstCardValPri6, lstCardTypePri7, lstCardValPri7, lstCardTypePri8, lstCardValPri8, lstCardTypePri9, lstCardValPri9)
        codeList(cd, reading, 3, lstCardTypeSec0, lstCardValSec0, lstCardTypeSec1, lstCardValSec1, lstCardTypeSec2, lstCardValSec2, lstCardTypeSec3, lstCardValSec3, lstCardTypeSec4, lstCardValSec4, lstCardTypeSec5, lstCardValSec5, lstCardTypeSec6, lstCardValSec6, lstCardTypeSec7, lstCardValSec7, lstCardTypeSec8, lstCardValSec8, lstCardTypeSec9, lstCardValSec9)
    End Sub

    ''' <summary>
    ''' Reads or writes a number of the given bits: writing returns the value written, reading
    ''' returns the value read.
    ''' </summary>
    Private Function codeNumber(ByVal cd As codizer, ByVal reading As Boolean, ByVal value As Integer, ByVal bits As Integer) As Integer
        If reading Then Return cd.GetInteger(bits)
        cd.AddInteger(value, bits)
        Return value
    End Function

    ''' <summary>
    ''' Reads or writes the SelectedIndex of each list, in order, in the given bits.
    ''' </summary>
    Private Sub codeList(ByVal cd As codizer, ByVal reading As Boolean, ByVal bits As Integer, ByVal ParamArray lists() As ComboBox)
        For Each lst As ComboBox In lists
            If reading Then
                lst.SelectedIndex = cd.GetInteger(bits)
            Else
                cd.AddInteger(lst.SelectedIndex, bits)
            End If
        Next
    End Sub

    Private Sub codeCheck(ByVal cd As codizer, ByVal reading As Boolean, ByVal ParamArray boxes() As CheckBox)
        For Each chk As CheckBox In boxes
            If reading Then
                chk.Checked = cd.GetBoolean()
            Else
                cd.AddBoolean(chk.Checked)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Statting: first stat 3 bits, its value 2, second stat 2, its value 2; each list follows the
    ''' one before it (setStatValues).
    ''' </summary>
    Private Sub codeStatting(ByVal cd As codizer, ByVal reading As Boolean, ByVal statType1 As ComboBox, ByVal statVal1 As ComboBox, ByVal statType2 As ComboBox, ByVal statVal2 As ComboBox)
        codeList(cd, reading, 3, statType1)
        If reading Then setStatValues(1, statType1, statVal1, statType2, statVal2)
        codeList(cd, reading, 2, statVal1)
        If reading Then setStatValues(2, statType1, statVal1, statType2, statVal2)
        codeList(cd, reading, 2, statType2)
        If reading Then setStatValues(3, statType1, statVal1, statType2, statVal2)
        codeList(cd, reading, 2, statVal2)
    End Sub

    Private Sub codeElement(ByVal cd As codizer, ByVal reading As Boolean, ByVal eleType As ComboBox, ByVal eleVal As ComboBox)
        codeList(cd, reading, 3, eleType)
        If reading Then setElementValues(eleType, eleVal)
        codeList(cd, reading, 4, eleVal)
    End Sub

    ''' <summary>
    ''' An awakening: type 4 bits, value 7. Version 0 held the value + 27 for types 1..4; its
    ''' values of the other types don't fit today's lists, which then keep their default step.
    ''' </summary>
    Private Sub codeAwake(ByVal cd As codizer, ByVal reading As Boolean, ByVal version As Integer, ByVal awakeType As ComboBox, ByVal awakeVal As ComboBox)
        codeList(cd, reading, 4, awakeType)
        If reading Then setAwakeValues(awakeType, awakeVal)
        If reading AndAlso version = 0 Then
            Dim v As Integer = cd.GetInteger(7) - 27
            If CInt(awakeType.SelectedItem.Value) <= 4 Then
                For a As Integer = 0 To awakeVal.Items.Count - 1
                    If CInt(awakeVal.Items(a).Value) = v Then awakeVal.SelectedIndex = a
                Next
            End If
        Else
            codeList(cd, reading, 7, awakeVal)
        End If
    End Sub

    Private Sub codeBless(ByVal cd As codizer, ByVal reading As Boolean, ByVal blessType As ComboBox, ByVal blessVal As ComboBox)
        codeList(cd, reading, 4, blessType)
        If reading Then setBlessValues(blessType, blessVal)
        codeList(cd, reading, 2, blessVal)
    End Sub

    ''' <summary>
    ''' A weapon socket: stat 4 bits, gem 3. A closed socket lists only its blank entry.
    ''' </summary>
    Private Sub codeWeaponSocket(ByVal cd As codizer, ByVal reading As Boolean, ByVal sockType As ComboBox, ByVal sockVal As ComboBox)
        codeList(cd, reading, 4, sockType)
        If reading Then selectSocketType(sockType, sockVal)
        codeList(cd, reading, 3, sockVal)
    End Sub

    Private Sub codeSuitSocket(ByVal cd As codizer, ByVal reading As Boolean, ByVal sockType As ComboBox, ByVal sockVal As ComboBox)
        codeList(cd, reading, 3, sockType)
        If reading Then setSuitSocket(sockType, sockVal)
        codeList(cd, reading, 2, sockVal)
    End Sub

    ''' <summary>
    ''' Appends the character to chars.txt in the five lines updateCharList reads (name, server,
    ''' job, level, code), then rebuilds the list and picks the saved entry, the last one.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim job As String = lstJob.Text
        If lstHero.SelectedIndex > 0 Then job = lstHero.Text & " " & job
        IO.File.AppendAllText("chars.txt", txtName.Text & vbCrLf & lstServer.Text & vbCrLf & job & vbCrLf & lstLevel.Text & vbCrLf & getCharacterCode() & vbCrLf)
        updateCharList()
        lstCharacters.SelectedIndex = lstCharacters.Items.Count - 1
    End Sub

    Private Sub txtCharacterCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharacterCode.Click
        txtCharacterCode.SelectAll()
    End Sub

End Class
