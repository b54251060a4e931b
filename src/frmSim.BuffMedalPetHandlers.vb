' Wires the simulator form's buff, medal and pet controls to a shared refresh routine. Each
' handler follows one pattern: it quits when LOCK is held and a real control raised the event,
' otherwise it takes LOCK, updates the controls that depend on the change, calls runCharacterCheck
' once and releases LOCK. Calling a handler with a Nothing sender runs only the local update,
' leaving LOCK and the recalculation to the caller. Medal pairs and the Hamstern/Eel pair behave
' as exclusive checkboxes. The pet tier lists D, C, B, A and S cascade, so a tier offers levels
' only after the tier below it has a non-zero level.
Option Explicit On

Partial Public Class frmSim
	Inherits System.Windows.Forms.Form
	
#Region "Buffs"
#Region "Buff Desc + Checking"
	
	''' <summary>
	''' Builds the label text from up to two effects of the skill found for this id and level. Each
	''' effect is shown only when its type is positive, and the second is joined with ", ".
	''' </summary>
	Private Sub setBuffDesc(ByVal buffId As Integer, ByVal buffLv As Integer, ByRef lblBuff As Label)
		' Clearing first means an id of zero leaves the label empty and later appends never stack
		' on old text.
		lblBuff.Text = ""
		
		' A negative id is described the same as its positive value, so -5 and 5 produce identical
		' text.
		If buffId < 0 Then buffId = -buffId
		If buffId > 0 Then
			Dim spell As skill = getSkill(buffId, buffLv)
			
			If spell.effectType1 > 0 Then
				lblBuff.Text &= getAttributeText(spell.effectType1, spell.effectVal1)
			End If
			If spell.effectType2 > 0 Then
				lblBuff.Text &= ", " & getAttributeText(spell.effectType2, spell.effectVal2)
			End If
		End If
	End Sub
	
	''' <summary>
	''' All fourteen buff lists route here, so a change in any one of them runs the same checkBuffs
	''' call rather than a per-slot update.
	''' </summary>
	Private Sub lstBuff_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuff1.SelectedIndexChanged, lstBuff2.SelectedIndexChanged, lstBuff3.SelectedIndexChanged, lstBuff4.SelectedIndexChanged, lstBuff5.SelectedIndexChanged, lstBuff6.SelectedIndexChanged, lstBuff7.SelectedIndexChanged, lstBuff8.SelectedIndexChanged, lstBuff9.SelectedIndexChanged, lstBuff10.SelectedIndexChanged, lstBuff11.SelectedIndexChanged, lstBuff12.SelectedIndexChanged, lstBuff13.SelectedIndexChanged, lstBuff14.SelectedIndexChanged
		' Setting a control from inside another handler raises this event with a real sender while
		' LOCK is held, so the nested call quits here and recalculation happens once.
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		' Only a call that came from a control takes the lock. A call with a Nothing sender runs
		' inside whatever lock its caller already holds.
		If sender IsNot Nothing Then LOCK = True
		
		checkBuffs()
		
		' The call that took LOCK is the one that recalculates and releases it. Nested or
		' Nothing-sender calls skip both steps.
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	
	''' <summary>
	''' Changing a slot's level refreshes only that slot's description label. checkBuffs is not
	''' called, because the buff choice itself is unchanged.
	''' </summary>
	Private Sub lstBuffLv1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv1.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		' The selected values of the buff list and the level list are passed to the Integer
		' parameters, so both lists must have a selection when this runs.
		setBuffDesc(lstBuff1.SelectedItem.Value, lstBuffLv1.SelectedItem.Value, lblBuff1)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' Slot 2 version of the level handler, with the same lock pattern and label refresh.
	''' </summary>
	Private Sub lstBuffLv2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv2.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff2.SelectedItem.Value, lstBuffLv2.SelectedItem.Value, lblBuff2)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv3.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff3.SelectedItem.Value, lstBuffLv3.SelectedItem.Value, lblBuff3)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv4.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff4.SelectedItem.Value, lstBuffLv4.SelectedItem.Value, lblBuff4)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv5.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff5.SelectedItem.Value, lstBuffLv5.SelectedItem.Value, lblBuff5)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv6.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff6.SelectedItem.Value, lstBuffLv6.SelectedItem.Value, lblBuff6)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' Slots 3 to 14 repeat the slot 1 handler exactly, each pairing lstBuffN, lstBuffLvN and
	''' lblBuffN.
	''' </summary>
	Private Sub lstBuffLv7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv7.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff7.SelectedItem.Value, lstBuffLv7.SelectedItem.Value, lblBuff7)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv8.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff8.SelectedItem.Value, lstBuffLv8.SelectedItem.Value, lblBuff8)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv9.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff9.SelectedItem.Value, lstBuffLv9.SelectedItem.Value, lblBuff9)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv10.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff10.SelectedItem.Value, lstBuffLv10.SelectedItem.Value, lblBuff10)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv11.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff11.SelectedItem.Value, lstBuffLv11.SelectedItem.Value, lblBuff11)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv12.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff12.SelectedItem.Value, lstBuffLv12.SelectedItem.Value, lblBuff12)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub lstBuffLv13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv13.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff13.SelectedItem.Value, lstBuffLv13.SelectedItem.Value, lblBuff13)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' The last slot uses the same pairing as the others. A new slot would need its own handler and
	''' its list added to lstBuff_SelectedIndexChanged.
	''' </summary>
	Private Sub lstBuffLv14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBuffLv14.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		setBuffDesc(lstBuff14.SelectedItem.Value, lstBuffLv14.SelectedItem.Value, lblBuff14)
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
#End Region
#Region "Medals"
	''' <summary>
	''' A normal medal and its S counterpart cannot both be checked. Checking one clears the other,
	''' and unchecking leaves the other alone, so both can be off.
	''' </summary>
	Private Sub chkMedSTR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedSTR.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		' Clearing chkSMedSTR raises its CheckedChanged event while LOCK is held, so that handler
		' exits at once and only this one runs runCharacterCheck.
		If chkMedSTR.Checked Then chkSMedSTR.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' This is the mirror of the STR handler: checking the S medal clears the normal medal.
	''' </summary>
	Private Sub chkSMedSTR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSMedSTR.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkSMedSTR.Checked Then chkMedSTR.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' The STA, DEX, INT and Def pairs below repeat the STR pair's mutual exclusion.
	''' </summary>
	Private Sub chkMedSTA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedSTA.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkMedSTA.Checked Then chkSMedSTA.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkSMedSTA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSMedSTA.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkSMedSTA.Checked Then chkMedSTA.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkMedDEX_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedDEX.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkMedDEX.Checked Then chkSMedDEX.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkSMedDEX_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSMedDEX.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkSMedDEX.Checked Then chkMedDEX.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkMedINT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedINT.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkMedINT.Checked Then chkSMedINT.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkSMedINT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSMedINT.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkSMedINT.Checked Then chkMedINT.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	Private Sub chkMedDef_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMedDef.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkMedDef.Checked Then chkSMedDef.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' This is the last S medal handler. It clears chkMedDef under the same lock.
	''' </summary>
	Private Sub chkSMedDef_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSMedDef.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkSMedDef.Checked Then chkMedDef.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
#End Region
#Region "Others"
	''' <summary>
	''' Hamstern and Eel are exclusive in the same way as the medal pairs: checking either one
	''' clears the other.
	''' </summary>
	Private Sub chkHamstern_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHamstern.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkHamstern.Checked Then chkEel.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' This is the mirror of the Hamstern handler.
	''' </summary>
	Private Sub chkEel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEel.CheckedChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If chkEel.Checked Then chkHamstern.Checked = False
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
#End Region
#End Region
#Region "Pets"
	''' <summary>
	''' Choosing a pet resets everything below it: the three awakening slots go back to their first
	''' type, and every tier list is rebuilt from scratch.
	''' </summary>
	Private Sub lstPetName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetName.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		' Each type is set to index 0 before setAwakeValues runs, so the value list is rebuilt for
		' the reset type and not the old one.
		lstPetAwakenType1.SelectedIndex = 0
		lstPetAwakenType2.SelectedIndex = 0
		lstPetAwakenType3.SelectedIndex = 0
		setAwakeValues(lstPetAwakenType1, lstPetAwakenVal1)
		setAwakeValues(lstPetAwakenType2, lstPetAwakenVal2)
		setAwakeValues(lstPetAwakenType3, lstPetAwakenVal3)
		
		lstPetD.Items.Clear()
		lstPetC.Items.Clear()
		lstPetB.Items.Clear()
		lstPetA.Items.Clear()
		lstPetS.Items.Clear()
		
		' C, B, A and S always start with a blank entry of value 0. D gets its blank entry only
		' when no pet is chosen.
		lstPetC.Items.Add(New ListItem("", "0"))
		lstPetB.Items.Add(New ListItem("", "0"))
		lstPetA.Items.Add(New ListItem("", "0"))
		lstPetS.Items.Add(New ListItem("", "0"))
		
		' When the pet value is positive, D gets only "Level 1", so D is forced to level 1, and C
		' offers blank plus levels 1 to 3. For example, pet value 3 gives D = [Level 1] and C =
		' [blank, 1, 2, 3]. Pet value 0 leaves all five lists with only the blank entry.
		If CInt(lstPetName.SelectedItem.Value) > 0 Then
			lstPetD.Items.Add(New ListItem("Level 1", "1"))
			lstPetC.Items.Add(New ListItem("Level 1", "1"))
			lstPetC.Items.Add(New ListItem("Level 2", "2"))
			lstPetC.Items.Add(New ListItem("Level 3", "3"))
		Else
			lstPetD.Items.Add(New ListItem("", "0"))
		End If
		
		' Every list gets a selection before checkPet runs, so the later tier handlers can read
		' SelectedItem safely. When this handler holds LOCK, the index changes here do not
		' re-enter those handlers.
		lstPetD.SelectedIndex = 0
		lstPetC.SelectedIndex = 0
		lstPetB.SelectedIndex = 0
		lstPetA.SelectedIndex = 0
		lstPetS.SelectedIndex = 0
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	
	''' <summary>
	''' D has no tiers of its own to rebuild, so its handler only recalculates the pet.
	''' </summary>
	Private Sub lstPetD_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetD.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' When C is set to blank, B, A and S collapse back to a single blank entry each, so no higher
	''' tier can keep a level.
	''' </summary>
	Private Sub lstPetC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetC.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If CInt(lstPetC.SelectedItem.Value) = 0 Then
			lstPetB.Items.Clear()
			lstPetA.Items.Clear()
			lstPetS.Items.Clear()
			
			lstPetB.Items.Add(New ListItem("", "0"))
			lstPetA.Items.Add(New ListItem("", "0"))
			lstPetS.Items.Add(New ListItem("", "0"))

			lstPetB.SelectedIndex = 0
			lstPetA.SelectedIndex = 0
			lstPetS.SelectedIndex = 0
		ElseIf CInt(lstPetB.SelectedItem.Value) = 0 Then
			lstPetB.Items.Clear()
			lstPetB.Items.Add(New ListItem("", "0"))
			lstPetB.Items.Add(New ListItem("Level 1", "1"))
			lstPetB.Items.Add(New ListItem("Level 2", "2"))
			lstPetB.Items.Add(New ListItem("Level 3", "3"))
			lstPetB.Items.Add(New ListItem("Level 4", "4"))
			lstPetB.Items.Add(New ListItem("Level 5", "5"))
			
			lstPetB.SelectedIndex = 0
		End If
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' This applies the same cascade one tier up: a blank B clears A and S, and a levelled B opens
	''' A when A is still blank.
	''' </summary>
	Private Sub lstPetB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetB.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If CInt(lstPetB.SelectedItem.Value) = 0 Then
			lstPetA.Items.Clear()
			lstPetS.Items.Clear()
			
			lstPetA.Items.Add(New ListItem("", "0"))
			lstPetS.Items.Add(New ListItem("", "0"))
			
			lstPetA.SelectedIndex = 0
			lstPetS.SelectedIndex = 0
		ElseIf CInt(lstPetA.SelectedItem.Value) = 0 Then
			lstPetA.Items.Clear()
			lstPetA.Items.Add(New ListItem("", "0"))
			lstPetA.Items.Add(New ListItem("Level 1", "1"))
			lstPetA.Items.Add(New ListItem("Level 2", "2"))
			lstPetA.Items.Add(New ListItem("Level 3", "3"))
			lstPetA.Items.Add(New ListItem("Level 4", "4"))
			lstPetA.Items.Add(New ListItem("Level 5", "5"))
			lstPetA.Items.Add(New ListItem("Level 6", "6"))
			lstPetA.Items.Add(New ListItem("Level 7", "7"))
			
			lstPetA.SelectedIndex = 0
		End If
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' This applies the same cascade for A: a blank A clears S, and a levelled A opens S when S is
	''' still blank.
	''' </summary>
	Private Sub lstPetA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetA.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		If CInt(lstPetA.SelectedItem.Value) = 0 Then
			lstPetS.Items.Clear()
			
			lstPetS.Items.Add(New ListItem("", "0"))
			
			lstPetS.SelectedIndex = 0
		ElseIf CInt(lstPetS.SelectedItem.Value) = 0 Then
			lstPetS.Items.Clear()
			lstPetS.Items.Add(New ListItem("", "0"))
			lstPetS.Items.Add(New ListItem("Level 1", "1"))
			lstPetS.Items.Add(New ListItem("Level 2", "2"))
			lstPetS.Items.Add(New ListItem("Level 3", "3"))
			lstPetS.Items.Add(New ListItem("Level 4", "4"))
			lstPetS.Items.Add(New ListItem("Level 5", "5"))
			lstPetS.Items.Add(New ListItem("Level 6", "6"))
			lstPetS.Items.Add(New ListItem("Level 7", "7"))
			lstPetS.Items.Add(New ListItem("Level 8", "8"))
			lstPetS.Items.Add(New ListItem("Level 9", "9"))
			
			lstPetS.SelectedIndex = 0
		End If
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
	''' <summary>
	''' S is the top tier, so it has nothing to cascade into and only recalculates the pet.
	''' </summary>
	Private Sub lstPetS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPetS.SelectedIndexChanged
		If LOCK AndAlso sender IsNot Nothing Then Exit Sub
		If sender IsNot Nothing Then LOCK = True
		
		checkPet()
		
		If sender IsNot Nothing Then
			runCharacterCheck()
			LOCK = False
		End If
	End Sub
#End Region
End Class
