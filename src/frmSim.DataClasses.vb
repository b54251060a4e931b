' A Windows Forms partial class that wires up skill-maximising buttons, pet awakening and pet
' experience handlers, a pet levelling-time estimate and a bonus-box lookup, and holds the nested
' data classes the simulator works on. The awakening and experience handlers share the form-level
' LOCK flag. A user event sets LOCK, does its update, calls runCharacterCheck and clears LOCK, and
' any user event raised while LOCK is set is dropped. The nested classes are mostly plain records
' (list items, armor sets, equipment, skills, monsters, character stats). The exceptions are
' codizer, which packs small integers into 32-bit chunks and converts them to and from a
' 64-character text code, and compareMonster, which ranks monsters for sorting.
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region "GUI / EVENT HANDLERS"
    ''' <summary>
    ''' Selects the last entry of each enabled F skill list, and disabled lists keep their current
    ''' selection. An empty list gets Items.Count - 1 = -1, which clears its selection instead of
    ''' throwing. Each list whose index actually changes raises its own SelectedIndexChanged event.
    ''' </summary>
    Private Sub cmdMaxSkF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMaxSkF.Click
        If lstSkillF1.Enabled Then lstSkillF1.SelectedIndex = lstSkillF1.Items.Count - 1
        If lstSkillF2.Enabled Then lstSkillF2.SelectedIndex = lstSkillF2.Items.Count - 1
        If lstSkillF3.Enabled Then lstSkillF3.SelectedIndex = lstSkillF3.Items.Count - 1
        If lstSkillF4.Enabled Then lstSkillF4.SelectedIndex = lstSkillF4.Items.Count - 1
        If lstSkillF5.Enabled Then lstSkillF5.SelectedIndex = lstSkillF5.Items.Count - 1
        If lstSkillF6.Enabled Then lstSkillF6.SelectedIndex = lstSkillF6.Items.Count - 1
        If lstSkillF7.Enabled Then lstSkillF7.SelectedIndex = lstSkillF7.Items.Count - 1
        If lstSkillF8.Enabled Then lstSkillF8.SelectedIndex = lstSkillF8.Items.Count - 1
        If lstSkillF9.Enabled Then lstSkillF9.SelectedIndex = lstSkillF9.Items.Count - 1
        If lstSkillF10.Enabled Then lstSkillF10.SelectedIndex = lstSkillF10.Items.Count - 1
        If lstSkillF11.Enabled Then lstSkillF11.SelectedIndex = lstSkillF11.Items.Count - 1
        If lstSkillF12.Enabled Then lstSkillF12.SelectedIndex = lstSkillF12.Items.Count - 1
        If lstSkillF13.Enabled Then lstSkillF13.SelectedIndex = lstSkillF13.Items.Count - 1
        If lstSkillF14.Enabled Then lstSkillF14.SelectedIndex = lstSkillF14.Items.Count - 1
        If lstSkillF15.Enabled Then lstSkillF15.SelectedIndex = lstSkillF15.Items.Count - 1
        If lstSkillF16.Enabled Then lstSkillF16.SelectedIndex = lstSkillF16.Items.Count - 1
        If lstSkillF17.Enabled Then lstSkillF17.SelectedIndex = lstSkillF17.Items.Count - 1
        If lstSkillF18.Enabled Then lstSkillF18.SelectedIndex = lstSkillF18.Items.Count - 1
        If lstSkillF8.Enabled Then lstSkillF8.SelectedIndex = lstSkillF8.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Applies the same last-entry rule to the twenty-one S skill lists. Disabled lists are left as
    ''' they are, and an empty list ends up with index -1.
    ''' </summary>
    Private Sub cmdMaxSkS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMaxSkS.Click
        If lstSkillS1.Enabled Then lstSkillS1.SelectedIndex = lstSkillS1.Items.Count - 1
        If lstSkillS2.Enabled Then lstSkillS2.SelectedIndex = lstSkillS2.Items.Count - 1
        If lstSkillS3.Enabled Then lstSkillS3.SelectedIndex = lstSkillS3.Items.Count - 1
        If lstSkillS4.Enabled Then lstSkillS4.SelectedIndex = lstSkillS4.Items.Count - 1
        If lstSkillS5.Enabled Then lstSkillS5.SelectedIndex = lstSkillS5.Items.Count - 1
        If lstSkillS6.Enabled Then lstSkillS6.SelectedIndex = lstSkillS6.Items.Count - 1
        If lstSkillS7.Enabled Then lstSkillS7.SelectedIndex = lstSkillS7.Items.Count - 1
        If lstSkillS8.Enabled Then lstSkillS8.SelectedIndex = lstSkillS8.Items.Count - 1
        If lstSkillS9.Enabled Then lstSkillS9.SelectedIndex = lstSkillS9.Items.Count - 1
        If lstSkillS10.Enabled Then lstSkillS10.SelectedIndex = lstSkillS10.Items.Count - 1
        If lstSkillS11.Enabled Then lstSkillS11.SelectedIndex = lstSkillS11.Items.Count - 1
        If lstSkillS12.Enabled Then lstSkillS12.SelectedIndex = lstSkillS12.Items.Count - 1
        If lstSkillS13.Enabled Then lstSkillS13.SelectedIndex = lstSkillS13.Items.Count - 1
        If lstSkillS14.Enabled Then lstSkillS14.SelectedIndex = lstSkillS14.Items.Count - 1
        If lstSkillS15.Enabled Then lstSkillS15.SelectedIndex = lstSkillS15.Items.Count - 1
        If lstSkillS16.Enabled Then lstSkillS16.SelectedIndex = lstSkillS16.Items.Count - 1
        If lstSkillS17.Enabled Then lstSkillS17.SelectedIndex = lstSkillS17.Items.Count - 1
        If lstSkillS18.Enabled Then lstSkillS18.SelectedIndex = lstSkillS18.Items.Count - 1
        If lstSkillS19.Enabled Then lstSkillS19.SelectedIndex = lstSkillS19.Items.Count - 1
        If lstSkillS20.Enabled Then lstSkillS20.SelectedIndex = lstSkillS20.Items.Count - 1
        If lstSkillS21.Enabled Then lstSkillS21.SelectedIndex = lstSkillS21.Items.Count - 1
    End Sub
#End Region

    
    Private Sub cmdDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDebug.Click

    End Sub

    ''' <summary>
    ''' Only shows an information box and changes no form state.
    ''' </summary>
    Private Sub cmdHelpLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelpLink.Click
        MsgBox( _
            "Select ""0"" if you are using a non-target AoE like Power Stump," & vbNewLine & _
            "and a higher number for each person clicking - or in your party." _
        , MsgBoxStyle.Information, "Eh? Link? How?")
    End Sub

    '###########################
    '# START: Simple form event
    '###########################
    Private Sub lstCSPetAwakenType1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCSPetAwakenType1.SelectedIndexChanged
        ' A user-raised event is dropped while another handler holds LOCK, so index changes made
        ' during that handler's work do not re-enter here. A call with sender Nothing skips the
        ' guard completely: the update runs, but LOCK is not touched and runCharacterCheck is not
        ' called, so that caller must run the check itself.
        If LOCK AndAlso Not sender Is Nothing Then Exit Sub
        If Not sender Is Nothing Then
            LOCK = True 'prevent Guide loops
        End If

        ' The type list is paired with its own value list, and checkSuit runs afterwards so it
        ' sees the values that were just set.
        setBlessValues(Me.lstCSPetAwakenType1, Me.lstCSPetAwakenVal1)

        checkSuit()

        If Not sender Is Nothing Then
            ' This runs only for real events and before LOCK is cleared, so any guarded handler it
            ' triggers exits at once.
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the same guard and order of steps as slot 1, for type/value pair 2.
    ''' </summary>
    Private Sub lstCSPetAwakenType2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCSPetAwakenType2.SelectedIndexChanged
        If LOCK AndAlso Not sender Is Nothing Then Exit Sub
        If Not sender Is Nothing Then
            LOCK = True 'prevent Guide loops
        End If

        setBlessValues(Me.lstCSPetAwakenType2, Me.lstCSPetAwakenVal2)

        checkSuit()

        If Not sender Is Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the same guard and order of steps as slot 1, for type/value pair 3.
    ''' </summary>
    Private Sub lstCSPetAwakenType3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCSPetAwakenType3.SelectedIndexChanged
        If LOCK AndAlso Not sender Is Nothing Then Exit Sub
        If Not sender Is Nothing Then
            LOCK = True 'prevent Guide loops
        End If

        setBlessValues(Me.lstCSPetAwakenType3, Me.lstCSPetAwakenVal3)

        checkSuit()

        If Not sender Is Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the pet estimate on every text change, using the same LOCK pattern as the
    ''' awakening handlers.
    ''' </summary>
    Private Sub txtPetExp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPetExp.TextChanged
        If LOCK AndAlso Not sender Is Nothing Then Exit Sub
        If Not sender Is Nothing Then
            LOCK = True 'prevent Guide loops
        End If

        checkPetTime()

        If Not sender Is Nothing Then
            runCharacterCheck()
            LOCK = False
        End If
    End Sub
    ''' <summary>
    ''' Estimates the minutes needed to finish the current pet level and the matching feed count,
    ''' then writes both to labels. Any early exit leaves both labels showing "-".
    ''' </summary>
    Private Sub checkPetTime()
        ' This is the base rate in percent per tick. The tier checks below can lower it.
        Dim rate As Single = 0.25
        Dim h As Integer
        Dim m As Single
        Dim f As Integer
        Dim e As Single
        Dim tickMinutes As Single = 1.1333333
        lblPetLevelTime.Text = "-"
        lblPetLevelFeed.Text = "-"
        If lstPetName.SelectedIndex = 0 Then Exit Sub
        'base: 0.25%
        If lstPetC.SelectedIndex > 0 Then rate = 0.125
        If lstPetB.SelectedIndex > 0 Then rate = 0.062
        If lstPetA.SelectedIndex > 0 Then rate = 0.031
        If lstPetS.SelectedIndex > 0 Then Exit Sub

        ' This gives the minutes for a full level. With the base rate: 100 / 0.25 * 1.1333333 =
        ' 453.33.
        m = 100 / rate * tickMinutes
        ' Val reads the leading numeric part of the text, so a blank or non-numeric box counts as
        ' 0% progress.
        e = Val(txtPetExp.Text)
        ' Values below 0 or above 99.99 leave the labels at "-", and 100 itself is rejected.
        If (e < 0 Or e > 99.99) Then Exit Sub
        ' Scales the time down to the part still remaining. With e = 50, 453.33 becomes 226.67
        ' minutes.
        m = m * (1 - (e / 100))

        ' The feed count is taken from the total minutes before they are split into hours.
        ' Int(226.67 * 30) = 6800.
        f = Int(m * 30)
        h = 0
        ' Splits the minutes into whole hours and a remainder by repeated subtraction. For 226.67
        ' this gives h = 3 and m = 46.67.
        While m >= 60
            h = h + 1
            m = m - 60
        End While

        ' Str puts a leading space before positive numbers, so the example produces " 3h  46min"
        ' and " 6800 Feed".
        lblPetLevelTime.Text = Str(h) & "h " & Str(Int(m)) & "min"
        lblPetLevelFeed.Text = Str(f) & " Feed"
    End Sub

    ''' <summary>
    ''' Finds which bonusText slot raised the event by comparing object references, not names.
    ''' </summary>
    Private Sub txtBonus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBonus.TextChanged
        Dim x As System.Windows.Forms.TextBox
        Dim bonusId As Integer
        ' This is an implicit conversion from Object to TextBox. A sender of another type throws
        ' InvalidCastException here.
        x = sender
        'find array ID
        bonusId = -1
        ' Slots start at 1. bonusId stays -1 when the sender is not one of the bonusText boxes.
        For a As Integer = 1 To MAX_ATR
            If bonusText(a) Is x Then
                bonusId = a
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only regenerates the report, and reads no bonus box directly.
    ''' </summary>
    Private Sub cmdApplyBonus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApplyBonus.Click
        generateReport()
    End Sub

#Region "BACKEND / PULLING IN DATA"

#Region "DATA CLASSES"
    ' classes that contain data about the significance of stuff in this program
    Public Class ListItem
        ''' <summary>
        ''' Pairs a display string with a separate payload string. ToString returns Text, so a list
        ''' control shows Text while Value stays reachable through the selected item.
        ''' </summary>
        Public Text As String
        Public Value As String
        Public Sub New(ByVal nText As String, ByVal nValue As String)
            Text = nText
            Value = nValue
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' Holds up to eight attribute entries in parallel arrays, where index k of attType, attVal and
    ''' attReq together form one entry. An array declared with bound 7 has eight elements, 0 to 7.
    ''' </summary>
    Private Class setArmor
        Public name As String = ""
        Public attType(7) As Integer
        Public attVal(7) As Integer
        Public attReq(7) As Integer
        Public armorSet As Integer = 0

        ''' <summary>
        ''' Zeroes every slot explicitly. The runtime already zero-fills new Integer arrays, so the
        ''' result is the same either way.
        ''' </summary>
        Public Sub New()
            For a As Integer = 0 To 7
                Me.attType(a) = 0
                Me.attVal(a) = 0
                Me.attReq(a) = 0
            Next
        End Sub

        ''' <summary>
        ''' The parameter triples are numbered 1 to 8 but stored at indices 0 to 7. For example,
        ''' nAttType3, nAttVal3 and nAttReq3 go to index 2.
        ''' </summary>
        Public Sub New( _
          ByVal nName As String, _
          ByVal nAttType1 As Integer, ByVal nAttVal1 As Integer, ByVal nAttReq1 As Integer, _
          ByVal nAttType2 As Integer, ByVal nAttVal2 As Integer, ByVal nAttReq2 As Integer, _
          ByVal nAttType3 As Integer, ByVal nAttVal3 As Integer, ByVal nAttReq3 As Integer, _
          ByVal nAttType4 As Integer, ByVal nAttVal4 As Integer, ByVal nAttReq4 As Integer, _
          ByVal nAttType5 As Integer, ByVal nAttVal5 As Integer, ByVal nAttReq5 As Integer, _
          ByVal nAttType6 As Integer, ByVal nAttVal6 As Integer, ByVal nAttReq6 As Integer, _
          ByVal nAttType7 As Integer, ByVal nAttVal7 As Integer, ByVal nAttReq7 As Integer, _
          ByVal nAttType8 As Integer, ByVal nAttVal8 As Integer, ByVal nAttReq8 As Integer, _
          ByVal nArmorSet As Integer _
        )
            Me.name = nName
            Me.attType(0) = nAttType1
            Me.attVal(0) = nAttVal1
            Me.attReq(0) = nAttReq1
            Me.attType(1) = nAttType2
            Me.attVal(1) = nAttVal2
            Me.attReq(1) = nAttReq2
            Me.attType(2) = nAttType3
            Me.attVal(2) = nAttVal3
            Me.attReq(2) = nAttReq3
            Me.attType(3) = nAttType4
            Me.attVal(3) = nAttVal4
            Me.attReq(3) = nAttReq4
            Me.attType(4) = nAttType5
            Me.attVal(4) = nAttVal5
            Me.attReq(4) = nAttReq5
            Me.attType(5) = nAttType6
            Me.attVal(5) = nAttVal6
            Me.attReq(5) = nAttReq6
            Me.attType(6) = nAttType7
            Me.attVal(6) = nAttVal7
            Me.attReq(6) = nAttReq7
            Me.attType(7) = nAttType8
            Me.attVal(7) = nAttVal8
            Me.attReq(7) = nAttReq8
            Me.armorSet = nArmorSet
        End Sub
    End Class

    ''' <summary>
    ''' Unlike setArmor, this class keeps its three attribute pairs as separate fields. The defaults
    ''' hands 1, level 1, lower 1 and upper 2 apply only when the parameterless constructor is used.
    ''' </summary>
    Private Class equipItem
        Public name As String = ""
        Public type As Integer = 0
        Public rare As Integer = 0
        Public gender As Integer = 0
        Public hands As Integer = 1
        Public level As Integer = 1
        Public job As Integer = 0
        Public lower As Integer = 1
        Public upper As Integer = 2
        Public attType1 As Integer = 0
        Public attVal1 As Integer = 0
        Public attType2 As Integer = 0
        Public attVal2 As Integer = 0
        Public attType3 As Integer = 0
        Public attVal3 As Integer = 0
        Public armorSet As Integer = 0

        Public Sub New()

        End Sub

        ''' <summary>
        ''' All arguments are positional Integers after the name, so swapping two of them compiles
        ''' without any warning.
        ''' </summary>
        Public Sub New( _
          ByVal nName As String, ByVal nType As Integer, _
          ByVal nRare As Integer, _
          ByVal nGender As Integer, ByVal nHands As Integer, _
          ByVal nLevel As Integer, ByVal nJob As Integer, _
          ByVal nLower As Integer, ByVal nUpper As Integer, _
          ByVal nAttType1 As Integer, ByVal nAttVal1 As Integer, _
          ByVal nAttType2 As Integer, ByVal nAttVal2 As Integer, _
          ByVal nAttType3 As Integer, ByVal nAttVal3 As Integer, _
          ByVal nArmorSet As Integer _
        )
            Me.name = nName
            Me.type = nType
            Me.rare = nRare
            Me.gender = nGender
            Me.hands = nHands
            Me.level = nLevel
            Me.job = nJob
            Me.lower = nLower
            Me.upper = nUpper
            Me.attType1 = nAttType1
            Me.attVal1 = nAttVal1
            Me.attType2 = nAttType2
            Me.attVal2 = nAttVal2
            Me.attType3 = nAttType3
            Me.attVal3 = nAttVal3
            Me.armorSet = nArmorSet
        End Sub
    End Class

    ''' <summary>
    ''' The constructor takes both types first and then both values. New(3, 10, 20, 5, 7) pairs
    ''' effectType1 10 with effectVal1 5, and effectType2 20 with effectVal2 7.
    ''' </summary>
    Private Class skill
        Public lv As Integer
        Public effectType1 As Integer
        Public effectType2 As Integer
        Public effectVal1 As Integer
        Public effectVal2 As Integer

        Public Sub New(ByVal nLv As Integer, ByVal nEffectType1 As Integer, ByVal nEffectType2 As Integer, ByVal neffectval1 As Integer, ByVal neffectval2 As Integer)
            Me.lv = nLv
            Me.effectType1 = nEffectType1
            Me.effectType2 = nEffectType2
            Me.effectVal1 = neffectval1
            Me.effectVal2 = neffectval2
        End Sub
    End Class

    ''' <summary>
    ''' Works as a bit buffer with one shared cursor (chunk, offset) used for both writing and
    ''' reading. Values are written least-significant bit first, then read back in the same order
    ''' and with the same bit widths after ResetPosition. The text form maps every 6-bit group to
    ''' one alphabet character.
    ''' </summary>
    Private Class codizer
        ''' <summary>
        ''' Capacity is 256 × 32 = 8192 bits, which is 1365 full 6-bit characters. A write or read
        ''' past chunk 255 indexes chunks(256) and throws IndexOutOfRangeException.
        ''' </summary>
        Private chunks(255) As UInt32
        Private alphabet(63) As String
        ''' <summary>
        ''' This is the reverse map from character to 6-bit value. Hashtable string keys are
        ''' case-sensitive, so "a" maps to 11 and "A" maps to 37.
        ''' </summary>
        Private lookup As _
          New Collections.Hashtable(64)
        ''' <summary>
        ''' chunk selects the 32-bit word, and offset (0 to 31) selects the bit within it.
        ''' </summary>
        Private chunk As Integer
        Private offset As UInt32

        ''' <summary>
        ''' Shows the raw values of chunks 0 to 40 in a message box.
        ''' </summary>
        Public Sub chunkDump()
            Dim s As String = "", t As String = ""
            For a = 0 To 40
                t = "" & Str(a) & ": " & Str(chunks(a)) & " / "
                s = s & t
            Next
            MsgBox(s)
        End Sub

        ''' <summary>
        ''' Fills alphabet and builds its inverse. Hashtable.Add throws on a key already present, so
        ''' Init must run only once per instance, which each constructor does.
        ''' </summary>
        Private Sub Init()
            alphabet(0) = "-"
            alphabet(1) = "1"
            alphabet(2) = "2"
            alphabet(3) = "3"
            alphabet(4) = "4"
            alphabet(5) = "5"
            alphabet(6) = "6"
            alphabet(7) = "7"
            alphabet(8) = "8"
            alphabet(9) = "9"
            alphabet(10) = "0"
            alphabet(11) = "a"
            alphabet(12) = "b"
            alphabet(13) = "c"
            alphabet(14) = "d"
            alphabet(15) = "e"
            alphabet(16) = "f"
            alphabet(17) = "g"
            alphabet(18) = "h"
            alphabet(19) = "i"
            alphabet(20) = "j"
            alphabet(21) = "k"
            alphabet(22) = "l"
            alphabet(23) = "m"
            alphabet(24) = "n"
            alphabet(25) = "o"
            alphabet(26) = "p"
            alphabet(27) = "q"
            alphabet(28) = "r"
            alphabet(29) = "s"
            alphabet(30) = "t"
            alphabet(31) = "u"
            alphabet(32) = "v"
            alphabet(33) = "w"
            alphabet(34) = "x"
            alphabet(35) = "y"
            alphabet(36) = "z"
            alphabet(37) = "A"
            alphabet(38) = "B"
            alphabet(39) = "C"
            alphabet(40) = "D"
            alphabet(41) = "E"
            alphabet(42) = "F"
            alphabet(43) = "G"
            alphabet(44) = "H"
            alphabet(45) = "I"
            alphabet(46) = "J"
            alphabet(47) = "K"
            alphabet(48) = "L"
            alphabet(49) = "M"
            alphabet(50) = "N"
            alphabet(51) = "O"
            alphabet(52) = "P"
            alphabet(53) = "Q"
            alphabet(54) = "R"
            alphabet(55) = "S"
            alphabet(56) = "T"
            alphabet(57) = "U"
            alphabet(58) = "V"
            alphabet(59) = "W"
            alphabet(60) = "X"
            alphabet(61) = "Y"
            alphabet(62) = "Z"
            alphabet(63) = "*"
            For i As Integer = 0 To 63
                lookup.Add(alphabet(i), i)
            Next
        End Sub

        ''' <summary>
        ''' Starts with an all-zero buffer and the cursor at bit 0.
        ''' </summary>
        Public Sub New()
            Init()

            Clear()
        End Sub

        ''' <summary>
        ''' Init has to come first because SetString decodes through lookup.
        ''' </summary>
        Public Sub New(ByVal code As String)
            Init()

            SetString(code)
        End Sub

        ''' <summary>
        ''' Reads 6-bit groups from bit 0 until a read carries the cursor into the chunk after the
        ''' current one. For example, with chunk 0 and offset 12 (two characters written), it reads
        ''' six groups, and the last one ends at chunk 1 offset 4. The result is the two real
        ''' characters followed by four "-" characters for the zero bits.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim code As String = ""
            Dim c, d As Integer

            c = offset
            d = chunk + 1
            ResetPosition()
            ' Both sides of the condition require chunk < d, so the loop stops as soon as a read
            ' crosses into chunk d.
            While chunk < d AndAlso (offset < c OrElse chunk < d)
                Dim u As Integer
                Dim [char] As String

                ' A group of all-zero bits maps to alphabet(0), so unused space comes out as "-".
                u = GetInteger(6)
                [char] = alphabet(u)

                code = code + [char]
            End While

            ' Restores the saved cursor so further Add calls continue exactly where they left off.
            offset = c
            chunk = d - 1

            Return code
        End Function

        ''' <summary>
        ''' Rebuilds the buffer from text. Each known character adds 6 bits, and unknown characters
        ''' such as spaces are skipped without error. The cursor is reset at the end so reading
        ''' starts at bit 0. For example, "b1" stores 12 and then 1.
        ''' </summary>
        Public Sub SetString(ByVal code As String)
            Clear()

            For i As Integer = 0 To code.Length - 1
                Dim [char] As String
                [char] = code.Chars(i).ToString()
                If lookup.ContainsKey([char]) Then
                    AddInteger(lookup.Item([char]), 6)
                End If
            Next

            ResetPosition()
        End Sub

        ''' <summary>
        ''' Writes bits 0 to bits-1 of value, lowest first. For 5 in 6 bits that is true, false,
        ''' true, false, false, false. Higher bits are dropped, so 70 written in 6 bits is stored as
        ''' 6.
        ''' </summary>
        Public Sub AddInteger(ByVal value As Integer, ByVal bits As Integer)
            For i As Integer = 0 To bits - 1
                Dim j As Integer
                j = 2 ^ i
                AddBoolean((value And j) = j)
            Next
        End Sub

        ''' <summary>
        ''' Only a true value sets a bit, and a false leaves the existing bit unchanged. Overwriting
        ''' old data therefore relies on Clear having zeroed the buffer. After bit 31 the cursor
        ''' moves to bit 0 of the next chunk.
        ''' </summary>
        Public Sub AddBoolean(ByVal value As Boolean)
            If value Then
                chunks(chunk) = chunks(chunk) Or 2 ^ offset
            End If
            If offset = 31 Then
                offset = 0
                chunk = chunk + 1
            Else
                offset = offset + 1
            End If
        End Sub

        ''' <summary>
        ''' Rebuilds a value from the lowest bit up, mirroring AddInteger. Reading 6 bits where 5
        ''' was written returns 5.
        ''' </summary>
        Public Function GetInteger(ByVal bits As Integer) As Integer
            Dim value As Integer

            value = 0
            For i As Integer = 0 To bits - 1
                If GetBoolean() Then
                    value = value Or 2 ^ i
                End If
            Next
            Return value
        End Function

        ''' <summary>
        ''' Shows the current cursor in a message box.
        ''' </summary>
        Public Sub PostPostion()
            MsgBox("chunk: " & Str(chunk) & vbNewLine & "offset: " & Str(offset))
        End Sub

        ''' <summary>
        ''' Tests the bit at the cursor and advances in the same way as AddBoolean. Reads stay
        ''' aligned with earlier writes as long as the same widths are used in the same order.
        ''' </summary>
        Public Function GetBoolean() As Boolean
            Dim value As Boolean
            Dim i As UInt32
            i = 2 ^ offset
            value = (chunks(chunk) And i) = i
            If offset = 31 Then
                offset = 0
                chunk = chunk + 1
            Else
                offset = offset + 1
            End If
            Return value
        End Function

        ''' <summary>
        ''' Zeroes all 256 chunks before moving the cursor back to the start.
        ''' </summary>
        Private Sub Clear()
            For i As Integer = 0 To 255
                chunks(i) = 0
            Next

            ResetPosition()
        End Sub

        ''' <summary>
        ''' Moves only the cursor and leaves the data intact. Call it between writing and reading
        ''' back.
        ''' </summary>
        Public Sub ResetPosition()
            chunk = 0
            offset = 0
        End Sub

    End Class

#Region "MONSTERS"
    ''' <summary>
    ''' The constructor fills the fixed monster stats. The derived rates (expPerHour, danger,
    ''' damagePerSec, secPerKill) are assigned later and used by compareMonster. The constructor
    ''' never sets blkDmg, cblDmg, avgDmg or the chr fields, so they stay 0 until something assigns
    ''' them.
    ''' </summary>
    Private Class monster
        Public name As String
        Public id As Integer
        Public level As Integer
        Public exp As Integer
        Public hp As Integer
        Public displayedHP As Integer
        Public block As Integer
        Public hit As Integer
        Public flee As Integer
        Public def As Integer
        Public atkElement As Integer
        Public resWater As Single
        Public resWind As Single
        Public resElectric As Single
        Public resFire As Single
        Public resEarth As Single
        Public blkDmg As Integer
        Public cblDmg As Integer
        Public avgDmg As Integer
        Public maxDmg As Integer
        Public isRanged As Boolean
        Public isBoss As Boolean
        Public isSuper As Boolean
        Public inAzria As Boolean

        Public travelTime As Single
        Public spawnTime As Single
        Public expPerHour As Single
        Public expPerKill As Single
        Public damagePerSec As Single
        Public secPerKill As Single
        Public danger As Single

        Public chrHitRate As Single
        Public chrEvadeRate As Single
        Public chrNormalDmg As Single
        Public chrSpecialDmg As Single
        Public chrHighestCrit As Single

        Public Sub New()

        End Sub

        Public Sub New(ByVal nName As String, ByVal nId As Integer, _
        ByVal nLevel As Integer, ByVal nExp As Integer, _
        ByVal nHp As Integer, ByVal nDisplayedHP As Integer, _
        ByVal nBlock As Integer, ByVal nHit As Integer, ByVal nFlee As Integer, ByVal nDef As Integer, _
        ByVal nAtkElement As Integer, ByVal nResWater As Single, ByVal nResWind As Single, ByVal nResElectric As Single, ByVal nResFire As Single, ByVal nResEarth As Single, _
        ByVal nMaxDmg As Integer, ByVal nBerserkMult As Integer, ByVal nIsRanged As Boolean, _
        ByVal nIsBoss As Boolean, ByVal nIsSuper As Boolean, ByVal nInAzria As Boolean, _
        ByVal nTravelTime As Single, ByVal nSpawnTime As Single)
            Me.name = nName
            Me.id = nId
            Me.level = nLevel
            Me.exp = nExp
            Me.hp = nHp
            Me.displayedHP = nDisplayedHP
            Me.block = nBlock
            Me.hit = nHit
            Me.flee = nFlee
            Me.def = nDef
            Me.atkElement = nAtkElement
            Me.resWater = nResWater
            Me.resWind = nResWind
            Me.resElectric = nResElectric
            Me.resFire = nResFire
            Me.resEarth = nResEarth
            ' Stores the product rather than the two factors. For example, 300 × 2 gives maxDmg
            ' 600, and the multiplier itself is not kept.
            Me.maxDmg = nMaxDmg * nBerserkMult
            Me.isRanged = nIsRanged
            Me.isBoss = nIsBoss
            Me.isSuper = nIsSuper
            Me.inAzria = nInAzria
            Me.travelTime = nTravelTime
            Me.spawnTime = nSpawnTime
        End Sub

        ''' <summary>
        ''' Writes a constructor-style line with the fields in constructor order. It has no separate
        ''' multiplier argument and writes the already multiplied maxDmg. Numbers use the current
        ''' culture's ToString, and Booleans appear as True or False.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim s As String = "new Monster("
            s &= """" & Me.name & """"
            s &= "," & Me.id.ToString
            s &= "," & Me.level.ToString
            s &= "," & Me.exp.ToString
            s &= "," & Me.hp.ToString
            s &= "," & Me.displayedHP.ToString
            s &= "," & Me.block.ToString
            s &= "," & Me.hit.ToString
            s &= "," & Me.flee.ToString
            s &= "," & Me.def.ToString
            s &= "," & Me.atkElement.ToString
            s &= "," & Me.resWater.ToString
            s &= "," & Me.resWind.ToString
            s &= "," & Me.resElectric.ToString
            s &= "," & Me.resFire.ToString
            s &= "," & Me.resEarth.ToString
            s &= "," & Me.maxDmg.ToString
            s &= "," & Me.isRanged.ToString
            s &= "," & Me.isBoss.ToString
            s &= "," & Me.isSuper.ToString
            s &= "," & Me.inAzria.ToString
            s &= "," & Me.travelTime.ToString
            s &= "," & Me.spawnTime.ToString
            s &= ")"
            Return s
        End Function
    End Class

    ''' <summary>
    ''' Ranks monsters for an IComparer-based sort. mode picks the primary key, and the other keys
    ''' follow as tie-breakers.
    ''' </summary>
    Private Class compareMonster
        Implements IComparer
        Public mode As Integer

        ''' <summary>
        ''' Higher expPerHour sorts first, as does higher damagePerSec. Lower danger, lower
        ''' secPerKill and lower level also sort first. For example, in mode 1 a monster with
        ''' expPerHour 5000 against one with 4000 returns -1, so it is placed first.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim mx As monster
            Dim mOther As monster
            ' CType throws InvalidCastException if either argument is not a monster.
            mx = CType(x, monster)
            mOther = CType(y, monster)

            Select Case mode
                Case 1
                    If mx.expPerHour < mOther.expPerHour Then
                        Return 1
                    ElseIf mx.expPerHour > mOther.expPerHour Then
                        Return -1
                    ElseIf mx.danger > mOther.danger Then
                        Return 1
                    ElseIf mx.danger < mOther.danger Then
                        Return -1
                    ElseIf mx.damagePerSec < mOther.damagePerSec Then
                        Return 1
                    ElseIf mx.damagePerSec > mOther.damagePerSec Then
                        Return -1
                    ElseIf mx.secPerKill > mOther.secPerKill Then
                        Return 1
                    ElseIf mx.secPerKill < mOther.secPerKill Then
                        Return -1
                    ElseIf mx.level > mOther.level Then
                        Return 1
                    ElseIf mx.level < mOther.level Then
                        Return -1
                    End If
                Case 2
                    If mx.danger > mOther.danger Then
                        Return 1
                    ElseIf mx.danger < mOther.danger Then
                        Return -1
                    ElseIf mx.expPerHour < mOther.expPerHour Then
                        Return 1
                    ElseIf mx.expPerHour > mOther.expPerHour Then
                        Return -1
                    ElseIf mx.damagePerSec < mOther.damagePerSec Then
                        Return 1
                    ElseIf mx.damagePerSec > mOther.damagePerSec Then
                        Return -1
                    ElseIf mx.secPerKill > mOther.secPerKill Then
                        Return 1
                    ElseIf mx.secPerKill < mOther.secPerKill Then
                        Return -1
                    ElseIf mx.level > mOther.level Then
                        Return 1
                    ElseIf mx.level < mOther.level Then
                        Return -1
                    End If
                Case 3
                    If mx.damagePerSec < mOther.damagePerSec Then
                        Return 1
                    ElseIf mx.damagePerSec > mOther.damagePerSec Then
                        Return -1
                    ElseIf mx.expPerHour < mOther.expPerHour Then
                        Return 1
                    ElseIf mx.expPerHour > mOther.expPerHour Then
                        Return -1
                    ElseIf mx.danger > mOther.danger Then
                        Return 1
                    ElseIf mx.danger < mOther.danger Then
                        Return -1
                    ElseIf mx.secPerKill > mOther.secPerKill Then
                        Return 1
                    ElseIf mx.secPerKill < mOther.secPerKill Then
                        Return -1
                    ElseIf mx.level > mOther.level Then
                        Return 1
                    ElseIf mx.level < mOther.level Then
                        Return -1
                    End If
                Case 4
                    If mx.secPerKill > mOther.secPerKill Then
                        Return 1
                    ElseIf mx.secPerKill < mOther.secPerKill Then
                        Return -1
                    ElseIf mx.expPerHour < mOther.expPerHour Then
                        Return 1
                    ElseIf mx.expPerHour > mOther.expPerHour Then
                        Return -1
                    ElseIf mx.danger > mOther.danger Then
                        Return 1
                    ElseIf mx.danger < mOther.danger Then
                        Return -1
                    ElseIf mx.damagePerSec < mOther.damagePerSec Then
                        Return 1
                    ElseIf mx.damagePerSec > mOther.damagePerSec Then
                        Return -1
                    ElseIf mx.level > mOther.level Then
                        Return 1
                    ElseIf mx.level < mOther.level Then
                        Return -1
                    End If
                Case 5
                    If mx.level > mOther.level Then
                        Return 1
                    ElseIf mx.level < mOther.level Then
                        Return -1
                    ElseIf mx.expPerHour < mOther.expPerHour Then
                        Return 1
                    ElseIf mx.expPerHour > mOther.expPerHour Then
                        Return -1
                    ElseIf mx.danger > mOther.danger Then
                        Return 1
                    ElseIf mx.danger < mOther.danger Then
                        Return -1
                    ElseIf mx.damagePerSec < mOther.damagePerSec Then
                        Return 1
                    ElseIf mx.damagePerSec > mOther.damagePerSec Then
                        Return -1
                    ElseIf mx.secPerKill > mOther.secPerKill Then
                        Return 1
                    ElseIf mx.secPerKill < mOther.secPerKill Then
                        Return -1
                    End If
            End Select
            ' Reached when every key ties, or when mode is outside 1 to 5. Such monsters compare
            ' as equal, and their relative order is left to the sort.
            Return 0
        End Function

        ''' <summary>
        ''' The mode is set here but stays public, so it can be changed between sorts.
        ''' </summary>
        Public Sub New(ByVal nMode As Integer)
            Me.mode = nMode
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' A plain holder for character stats with no behavior. The parameterless constructor leaves
    ''' every field at 0.
    ''' </summary>
    Private Class character
        Public lv As Integer
        Public str As Integer
        Public sta As Integer
        Public dex As Integer
        Public int As Integer
        Public hp As Integer
        Public fp As Integer
        Public mp As Integer
        Public atk As Integer
        Public avgAtk As Integer
        Public aspd As Integer
        Public crit As Integer
        Public def As Integer
        Public mblk As Integer
        Public rblk As Integer

        Public Sub New()

        End Sub
    End Class
#End Region

#End Region

End Class
