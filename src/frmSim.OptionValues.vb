' Fills the form's dependent drop-downs and builds item text for display. A type combo's selected
' value decides which value list is placed in its partner combo, and which entry starts selected.
' In each list, an item's display text can differ from the value it stores. setStatValues chains
' three combos, so each rebuild reads the selection left by the step before it. getEquipItemInfo
' turns an equipment item and a refine level into multi-line text giving its attack or defense
' range and attribute lines.
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the given code in the character-code box and always puts the same fixed notice in the
    ''' link box, whatever the code is.
    ''' </summary>
    Private Sub setNiceCode(ByVal code As String)
        txtCharacterCode.Text = code
        txtLink.Text = "Currently unsupported. PM me or post in the thread if you want to create the web version."
    End Sub

    ''' <summary>
    ''' Rebuilds the awakening value list from the awakening type's value, so the type combo must
    ''' already have a selection before this runs. Type values outside 0 to 14 leave the list empty
    ''' with nothing selected.
    ''' </summary>
    Private Sub setAwakeValues(ByRef awakeTypeControl As ComboBox, ByRef awakeValControl As ComboBox)

        awakeValControl.Items.Clear()

        Select Case CInt(awakeTypeControl.SelectedItem.Value)

            Case 0
            ' Type 0 gets a single blank entry holding "0", so the value combo always has a
            ' readable selection.
            awakeValControl.Items.Add(New ListItem("", "0"))
            awakeValControl.SelectedIndex = 0

            Case 1, 2, 3, 4

            ' The negative loop ends exactly on -1 (-28 + 9 × 3), giving ten negatives. The
            ' positive loop gives ten more (1 to 28), so index 10 is "+1", the smallest positive
            ' step. Every non-zero case below is built the same way, with ten negatives and ten
            ' positives, so index 10 always selects the smallest positive value.
            For v As Integer = -28 To -1 Step 3 '(-28 to 28, Not 0 )
                awakeValControl.Items.Add(New ListItem(v.ToString, v.ToString))
            Next
            For v As Integer = 1 To 28 Step 3
                awakeValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 5, 6, 7

            For v As Integer = -500 To -50 Step 50  '(-500 to 500, Not 0 )
                awakeValControl.Items.Add(New ListItem(v.ToString, v.ToString))
            Next
            For v As Integer = 50 To 500 Step 50
                awakeValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 8

            For v As Integer = -140 To -5 Step 15 '(-140 to 140, Not 0 )
                awakeValControl.Items.Add(New ListItem(v.ToString, v.ToString))
            Next
            For v As Integer = 5 To 140 Step 15
                awakeValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 9

            For v As Integer = -112 To -4 Step 12 '(-112 to 112, Not 0 )
                awakeValControl.Items.Add(New ListItem(v.ToString, v.ToString))
            Next
            For v As Integer = 4 To 112 Step 12
                awakeValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 10, 12, 13

            For v As Integer = -10 To -1 '(-10% to 10%, not 0 )
                awakeValControl.Items.Add(New ListItem(v.ToString & "%", v.ToString))
            Next
            For v As Integer = 1 To 10
                awakeValControl.Items.Add(New ListItem("+" & v.ToString & "%", v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 11

            For v As Integer = -19 To -1 Step 2
                ' For this type only, the stored value is 20 times the shown percent, so "+3%"
                ' stores "60" and "-19%" stores "-380". Type 14 below shows the same labels but
                ' stores the plain number.
                awakeValControl.Items.Add(New ListItem(v.ToString & "%", (v * 20).ToString))
            Next
            For v As Integer = 1 To 19 Step 2
                awakeValControl.Items.Add(New ListItem("+" & v.ToString & "%", (v * 20).ToString))
            Next
            awakeValControl.SelectedIndex = 10

            Case 14

            For v As Integer = -19 To -1 Step 2
                awakeValControl.Items.Add(New ListItem(v.ToString & "%", v.ToString))
            Next
            For v As Integer = 1 To 19 Step 2
                awakeValControl.Items.Add(New ListItem("+" & v.ToString & "%", v.ToString))
            Next
            awakeValControl.SelectedIndex = 10

        End Select

    End Sub

    ''' <summary>
    ''' Builds the blessing value list with positive entries only, three per type. Each list starts
    ''' at the smallest positive awakening step for that type and uses the same step size. For
    ''' example, types 1 to 4 give +1, +4 and +7, and type 11 shows +1%, +3% and +5% while storing
    ''' 20, 60 and 100. Index 0, the smallest entry, is selected.
    ''' </summary>
    Private Sub setBlessValues(ByRef blessTypeControl As ComboBox, ByRef blessValControl As ComboBox)

        blessValControl.Items.Clear()

        Select Case CInt(blessTypeControl.SelectedItem.Value)

            Case 0
            blessValControl.Items.Add(New ListItem("", "0"))
            blessValControl.SelectedIndex = 0

            Case 1, 2, 3, 4
            For v As Integer = 1 To 7 Step 3
                blessValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 5, 6, 7
            For v As Integer = 50 To 150 Step 50
                blessValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 8
            For v As Integer = 5 To 35 Step 15
                blessValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 9
            For v As Integer = 4 To 28 Step 12
                blessValControl.Items.Add(New ListItem("+" & v.ToString, v.ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 10, 12, 13
            For v As Integer = 1 To 3
                blessValControl.Items.Add(New ListItem("+" & v.ToString & "%", v.ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 11
            For v As Integer = 1 To 5 Step 2
                blessValControl.Items.Add(New ListItem("+" & v.ToString & "%", (v * 20).ToString))
            Next
            blessValControl.SelectedIndex = 0

            Case 14
            For v As Integer = 1 To 5 Step 2
                blessValControl.Items.Add(New ListItem("+" & v.ToString & "%", v.ToString))
            Next
            blessValControl.SelectedIndex = 0

        End Select

    End Sub

    ''' <summary>
    ''' Any non-zero element type gets +1 to +20. Index 2 preselects "+3". Type 0 gets the blank "0"
    ''' entry.
    ''' </summary>
    Private Sub setElementValues(ByRef eleTypeControl As ComboBox, ByRef eleValControl As ComboBox)

        eleValControl.Items.Clear()

        Select Case CInt(eleTypeControl.SelectedItem.Value)
            Case 0
                eleValControl.Items.Add(New ListItem("", "0"))
                eleValControl.SelectedIndex = 0
            Case Else
                For i As Integer = 1 To 20
                    eleValControl.Items.Add(New ListItem("+" & i.ToString, i.ToString))
                Next
                eleValControl.SelectedIndex = 2
        End Select

    End Sub

    ''' <summary>
    ''' changeType sets where the cascade starts. 0 or 1 rebuilds the first value, the second type
    ''' and the second value. 2 rebuilds from the second type onward. 3 rebuilds only the second
    ''' value. 4 or more changes nothing. Each stage reads the selection set by the stage before it,
    ''' so the blocks must stay in this order.
    ''' </summary>
    Private Sub setStatValues(ByVal changeType As Integer, ByRef statType1 As ComboBox, ByRef statVal1 As ComboBox, ByRef statType2 As ComboBox, ByRef statVal2 As ComboBox)

        ' The first value list resets to index 0 ("+1" or blank). A full rebuild therefore always
        ' feeds "1" or "0" into the second-type check below.
        If changeType < 2 Then
            statVal1.Items.Clear()
            If CInt(statType1.SelectedItem.Value) > 0 Then
                statVal1.Items.Add(New ListItem("+1", "1"))
                statVal1.Items.Add(New ListItem("+2", "2"))
                statVal1.Items.Add(New ListItem("+3", "3"))
                statVal1.Items.Add(New ListItem("+4", "4"))
            Else
                statVal1.Items.Add(New ListItem("", "0"))
            End If
            statVal1.SelectedIndex = 0
        End If

        If changeType < 3 Then
            statType2.Items.Clear()
            statType2.Items.Add(New ListItem("", "0"))
            ' A second stat is offered only when the first value is below 4. For first value 4,
            ' the second type list holds only the blank entry.
            If CInt(statVal1.SelectedItem.Value) < 4 Then
                ' The second stat choices depend on the first stat, and the first stat is never
                ' repeated. First type values other than 1 to 4 get no second stat.
                Select Case CInt(statType1.SelectedItem.Value)
                    Case 1
                        statType2.Items.Add(New ListItem("STA", "2"))
                        statType2.Items.Add(New ListItem("DEX", "3"))
                    Case 2
                        statType2.Items.Add(New ListItem("STR", "1"))
                        statType2.Items.Add(New ListItem("DEX", "3"))
                        statType2.Items.Add(New ListItem("INT", "4"))
                    Case 3
                        statType2.Items.Add(New ListItem("STR", "1"))
                        statType2.Items.Add(New ListItem("STA", "2"))
                    Case 4
                        statType2.Items.Add(New ListItem("STA", "2"))
                End Select
            End If
            statType2.SelectedIndex = 0
        End If

        If changeType < 4 Then
            statVal2.Items.Clear()
            If CInt(statType2.SelectedItem.Value) > 0 Then
                ' The second value's range shrinks as the first value grows. A first value of 1 or
                ' 2 allows up to +3, and a first value of 3 allows up to +2. So the two values
                ' together never exceed 5.
                Select Case CInt(statVal1.SelectedItem.Value)
                    Case 1, 2
                        statVal2.Items.Add(New ListItem("+1", "1"))
                        statVal2.Items.Add(New ListItem("+2", "2"))
                        statVal2.Items.Add(New ListItem("+3", "3"))
                    Case 3
                        statVal2.Items.Add(New ListItem("+1", "1"))
                        statVal2.Items.Add(New ListItem("+2", "2"))
                End Select
            Else
                statVal2.Items.Add(New ListItem("", "0"))
            End If
            statVal2.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Returns an empty string for a missing item. Otherwise it builds lines in a fixed order: one
    ''' attack or defense range line, then one line for each non-zero attribute type. Item types
    ''' outside 0 to 14 get attribute lines only.
    ''' </summary>
    Private Function getEquipItemInfo(ByVal item As equipItem, ByVal refine As Integer) As String
        If item Is Nothing Then Return ""
        Dim tmpstr As String = ""
        Select Case item.type
            Case 0, 11, 12, 13, 14
                ' `/` is floating division, so refine 10 scales by 1.2. With lower 100, that gives
                ' 120, plus Int(10^1.5) = 31, so the result is 151. Refine 0 leaves the stored
                ' bounds unchanged.
                Dim low As Integer = CInt(Int(item.lower * (1 + (refine / 50)) + Int(refine ^ 1.5)))
                Dim high As Integer = CInt(Int(item.upper * (1 + (refine / 50)) + Int(refine ^ 1.5)))
                tmpstr &= "Defense: " & low.ToString & " ~ " & high.ToString & vbNewLine
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10 'weapons
                ' Weapons use the multiplier from getWeapMul, which takes both the refine level
                ' and the item's rarity, then add the same refine^1.5 bonus as armor.
                Dim low As Integer = CInt(Int(item.lower * getWeapMul(refine, item.rare) + Int(refine ^ 1.5)))
                Dim high As Integer = CInt(Int(item.upper * getWeapMul(refine, item.rare) + Int(refine ^ 1.5)))
                tmpstr &= "Attack: " & low.ToString & " ~ " & high.ToString & vbNewLine

        End Select
        If item.attType1 > 0 Then tmpstr &= getAttributeText(item.attType1, item.attVal1) & vbNewLine
        If item.attType2 > 0 Then tmpstr &= getAttributeText(item.attType2, item.attVal2) & vbNewLine
        If item.attType3 > 0 Then tmpstr &= getAttributeText(item.attType3, item.attVal3) & vbNewLine
        Return tmpstr
    End Function

End Class
