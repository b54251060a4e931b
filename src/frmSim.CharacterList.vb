' Builds the character pickers and the skill-level dropdowns. updateCharList fills three parallel
' lists: lstCharacters holds display text, lstCharDummy holds each entry's extra field, and
' txtName holds saved names only. The first two lists share values so that an entry can be matched
' across them. addSkill rebuilds a level combo box only when its items differ from what is
' requested.
Imports System.IO

Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region " Initialization"

    Private Sub updateCharList()
        lstCharacters.Items.Clear()
        lstCharacters.Items.Add(New ListItem("Custom code...", "0"))
        lstCharacters.Items.Add(New ListItem("Start a new character!", "1"))
        lstCharacters.Items.Add(New ListItem("Aldren (118 Blade, Mushpoie)", "2"))
        lstCharacters.Items.Add(New ListItem("Bravik (109 Ringmaster, Mushpoie)", "3"))
        lstCharacters.Items.Add(New ListItem("Corwen (110 Ringmaster, Aibatt)", "4"))
        lstCharacters.Items.Add(New ListItem("Delmar (62 Master Elementor, Mushpoie)", "5"))
        lstCharacters.Items.Add(New ListItem("Eskelin (100 Ringmaster, Mushpoie)", "6"))
        lstCharacters.Items.Add(New ListItem("Fenwick (91 Billposter, Mushpoie)", "7"))
        lstCharacters.Items.Add(New ListItem("Garnetta (75 Jester, Glaphan)", "8"))
        lstCharacters.Items.Add(New ListItem("Halvara (71 Jester, Aibatt)", "9"))

        lstCharDummy.Items.Clear()
        lstCharDummy.Items.Add(New ListItem("-0", "0"))
        lstCharDummy.Items.Add(New ListItem("-1", "1"))
        lstCharDummy.Items.Add(New ListItem("-2", "2"))
        lstCharDummy.Items.Add(New ListItem("-3", "3"))
        lstCharDummy.Items.Add(New ListItem("-4", "4"))
        lstCharDummy.Items.Add(New ListItem("-5", "5"))
        lstCharDummy.Items.Add(New ListItem("-6", "6"))
        lstCharDummy.Items.Add(New ListItem("-7", "7"))
        lstCharDummy.Items.Add(New ListItem("-8", "8"))
        lstCharDummy.Items.Add(New ListItem("-9", "9"))
        txtName.Items.Clear()

        If File.Exists("chars.txt") Then
            Dim num As Integer
            Dim oStreamReader As System.IO.StreamReader
            Dim charAttr(5) As String
            Dim i As Integer
            ' Saved characters are numbered from 10 so their values follow the ten fixed entries 0
            ' to 9; Str adds a leading space, so they become " 10", " 11" and so on.
            num = 10


            oStreamReader = File.OpenText("chars.txt")
            ' Each record is five lines: name, then three fields shown in reverse in parentheses,
            ' then the lstCharDummy text. For example, the lines A, S, J, 50 and X give "A (50 J,
            ' S)".
            While (oStreamReader.Peek() <> -1)
                For i = 0 To 4
                    charAttr(i) = oStreamReader.ReadLine()
                Next
                Me.lstCharacters.Items.Add(New ListItem(charAttr(0) + " (" + charAttr(3) + " " + charAttr(2) + ", " + charAttr(1) + ")", Str(num)))
                Me.lstCharDummy.Items.Add(New ListItem(charAttr(4), Str(num)))
                Me.txtName.Items.Add(charAttr(0))
                num += 1
            End While

            oStreamReader.Close()
        End If

        ' The handler is invoked directly for index 1 and then for index 0, so both entries are
        ' processed and the first entry ends up selected.
        lstCharacters.SelectedIndex = 1
        lstCharacters_SelectedIndexChanged(Nothing, Nothing)
        lstCharacters.SelectedIndex = 0
        lstCharacters_SelectedIndexChanged(Nothing, Nothing)
    End Sub


    Private Sub addSkill(ByRef skillControl As ComboBox, ByVal name As String, ByVal maxLevel As Integer)
        ' Index returned would be maxLevel and maxLevel is the index
        ' therefore, Count-1 = maxlevel for it to have the same items
        If (maxLevel + 1 = skillControl.Items.Count) AndAlso skillControl.Items(maxLevel).Text = maxLevel.ToString + ": " + name Then
            Exit Sub
        End If


        skillControl.Items.Clear()
        ' The control stays disabled when this method returns.
        skillControl.Enabled = False
        Dim itemName As String
        Dim i As Integer
        For i = 0 To maxLevel

            itemName = ""
            ' With an empty name, every item text is blank, so the early-exit check compares
            ' against "3: " and never matches, and the list is rebuilt on each call.
            If name = "" Then
                itemName = ""
            Else
                itemName = i.ToString + ": " + name
            End If


            ' For name "Heal" and maxLevel 3, this adds "0: Heal" through "3: Heal" with values
            ' "0" to "3".
            skillControl.Items.Add(New ListItem(itemName, i.ToString))
        Next

        ' Only a rebuild resets the selection to level 0; the early exit keeps the current
        ' selection.
        skillControl.SelectedIndex = 0
    End Sub

#End Region
End Class
