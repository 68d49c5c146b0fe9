' Edits one character's stats and equipment at a time in loaded save data, moving values between
' the form's controls and fixed offsets. Each character's fields sit at the same base offsets,
' shifted by CurChar times CharSkip, so one set of offsets serves every character. GetData fills
' the controls from the data and SetData writes them back with the same offsets and bit widths.
' ChangeCharacter ties the two together: it saves the character being left, then loads the newly
' selected one.
Imports Pandora.IO

Namespace Pelnorix
Public Class NDS_ChronoTrigger_Character
     ''' <summary>
     ''' Runs on Load so the four equipment combo boxes hold their lists before GetData selects
     ''' entries in them by index.
     ''' </summary>
     Public Sub Init(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
          AddItems(NDS_ChronoTrigger.ZCollectables, Me.cmbWeapon)
          AddItems(NDS_ChronoTrigger.ZSpecials, Me.cmbHelm)
          AddItems(NDS_ChronoTrigger.ZCharacterItems, Me.cmbArmor)
          AddItems(NDS_ChronoTrigger.ZConsumables, Me.cmbAccessory)
     End Sub

     Public Sub GetData()
          ' CharMod is shared state with SetData and is recomputed from CurChar on every call; for
          ' CurChar 0 it is 0, so the base offsets are used unchanged.
          CharMod = CurChar * CharSkip

          Read.Number(469278 + CharMod, 16, Me.tbCurHP, 0, False)
          Read.Number(469276 + CharMod, 16, Me.tbMaxHP, 0, False)
          Read.Number(469282 + CharMod, 16, Me.tbCurMP, 0, False)
          Read.Number(469280 + CharMod, 16, Me.tbMaxMP, 0, False)
          Read.Number(469293 + CharMod, 8, Me.tbLevel, 0, False)
          ' Experience is the only 32-bit field, so it spans four bytes starting at its offset.
          Read.Number(469296 + CharMod, 32, Me.tbExp, 0, False)
          Read.Number(469336 + CharMod, 8, Me.tbStr, 0, False)
          Read.Number(469340 + CharMod, 8, Me.tbAcc, 0, False)
          Read.Number(469338 + CharMod, 8, Me.tbSpeed, 0, False)
          Read.Number(469339 + CharMod, 8, Me.tbMagic, 0, False)
          Read.Number(469341 + CharMod, 8, Me.tbEva, 0, False)
          Read.Number(469337 + CharMod, 8, Me.tbStam, 0, False)
          Read.Number(469342 + CharMod, 8, Me.tbMDef, 0, False)
          Read.Number(469343 + CharMod, 8, Me.tbAtk, 0, False)
          Read.Number(469344 + CharMod, 8, Me.tbDef, 0, False)

          ' Equipment is loaded as a selection in the matching combo box rather than as a number
          ' in a text box.
          Read.Index(469318 + CharMod, Me.cmbWeapon, &HFFFF)
          Read.Index(469322 + CharMod, Me.cmbHelm, &HFFFF)
          Read.Index(469320 + CharMod, Me.cmbArmor, &HFFFF)
          Read.Index(469324 + CharMod, Me.cmbAccessory, &HFFFF)
     End Sub

     Public Sub SetData()
          CharMod = CurChar * CharSkip
          ' Offsets and widths mirror GetData exactly; any mismatch would write a field somewhere
          ' other than where it was read from.
          Write.Number(469278 + CharMod, 16, Me.tbCurHP, 0)
          Write.Number(469276 + CharMod, 16, Me.tbMaxHP, 0)
          Write.Number(469282 + CharMod, 16, Me.tbCurMP, 0)
          Write.Number(469280 + CharMod, 16, Me.tbMaxMP, 0)
          Write.Number(469293 + CharMod, 8, Me.tbLevel, 0)
          Write.Number(469296 + CharMod, 32, Me.tbExp, 0)
          Write.Number(469336 + CharMod, 8, Me.tbStr, 0)
          Write.Number(469340 + CharMod, 8, Me.tbAcc, 0)
          Write.Number(469338 + CharMod, 8, Me.tbSpeed, 0)
          Write.Number(469339 + CharMod, 8, Me.tbMagic, 0)
          Write.Number(469341 + CharMod, 8, Me.tbEva, 0)
          Write.Number(469337 + CharMod, 8, Me.tbStam, 0)
          Write.Number(469342 + CharMod, 8, Me.tbMDef, 0)
          Write.Number(469343 + CharMod, 8, Me.tbAtk, 0)
          Write.Number(469344 + CharMod, 8, Me.tbDef, 0)

          Write.Index(469318 + CharMod, Me.cmbWeapon, &HFFFF)
          Write.Index(469322 + CharMod, Me.cmbHelm, &HFFFF)
          Write.Index(469320 + CharMod, Me.cmbArmor, &HFFFF)
          Write.Index(469324 + CharMod, Me.cmbAccessory, &HFFFF)
     End Sub

     Public Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged
          ' Until Loaded is set, selection changes neither write nor read data.
          If Loaded Then
               ' SetData must run while CurChar still names the old character; otherwise the
               ' pending edits would be written into the newly selected character's block.
               SetData()
               CurChar = cmbChar.SelectedIndex
               GetData()
          End If
     End Sub
End Class
End Namespace
