' Moves one party member's record between a loaded save image and the editing controls on this
' form. LoadCharacter fills the lists from the GBA_FF4 tables. On each change of selection,
' ChangeCharacter writes the outgoing character back and then reads the new one in. SaveType picks
' the layout: 0 uses GetSRAM and SetSRAM, whose addresses include library(CurSlot), and 1 uses
' GetVBA and SetVBA, which do not. Both paths rely on the shared CurChar and CharMod, which must
' change between the write of the old character and the read of the new one.
Imports Pandora
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF4_Character

    ''' <summary>
    ''' Fills the lists before any record is read, because the Read calls put their values into
    ''' these same controls. Setting cmbChar to 0 raises SelectedIndexChanged when the index
    ''' actually changes, so ChangeCharacter can run from here and is governed by its Loaded check.
    ''' </summary>
    Public Sub LoadCharacter() Handles Me.Load

        IO.AddItems(GBA_FF4.ItemTable, cmbHand)
        ' Passing two controls in one call gives both the same entries, so the attack and resist
        ' lists below line up entry for entry.
        IO.AddItems(GBA_FF4.MagicTable, cmbRHand, cmbLHand)
        IO.AddItems(GBA_FF4.EquipmentTable, cmbHead)
        IO.AddItems(GBA_FF4.ArmorTable, cmbBody)
        IO.AddItems(GBA_FF4.WeaponTable, cmbArms)
        IO.AddItems(GBA_FF4.AddedElementsTable, clbAtkEle, clbResistEle)
        IO.AddItems(GBA_FF4.AuraStatusTable, clbAtkStatus, clbResistStatus)
        IO.AddItems(GBA_FF4.ElementsTable, clbAtkType, clbResistType)

        cmbChar.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Reads every shown field, including current and derived values that SetSRAM never writes
    ''' back. The name comes from its own table of 8-byte entries, and every other field is an
    ''' offset added to CharMod.
    ''' </summary>
    Public Sub GetSRAM()

        ' For CurChar = 2 the name starts at &H398 + &H10 = &H3A8 past library(CurSlot).
        Dim offset As Integer = &H398 + library(CurSlot) + (CurChar * &H8)
        Dim length As Integer = &H8

        Read.CustomText(offset, length, GBA_FF4.Names, tbName, 1)

        ' The second argument follows the field size: 16-bit HP and MP sit two bytes apart from
        ' &H80 to &H86, and the 32-bit experience value sits alone at &HC0.
        Read.Number(&H8B + CharMod, 8, tbLevel, 0, False)
        Read.Number(&HC0 + CharMod, 32, tbExp, 0, False)
        Read.Number(&H80 + CharMod, 16, tbCurHP, 0, False)
        Read.Number(&H82 + CharMod, 16, tbMaxHP, 0, False)
        Read.Number(&H84 + CharMod, 16, tbCurMP, 0, False)
        Read.Number(&H86 + CharMod, 16, tbMaxMP, 0, False)
        ' Base stats run from &H8C to &H90 and current stats from &H94 to &H98, so each current
        ' value sits 8 bytes after its base.
        Read.Number(&H8C + CharMod, 8, tbBaseStr, 0, False)
        Read.Number(&H94 + CharMod, 8, tbCurStr, 0, False)
        Read.Number(&H8D + CharMod, 8, tbBaseAgi, 0, False)
        Read.Number(&H95 + CharMod, 8, tbCurAgi, 0, False)
        Read.Number(&H8E + CharMod, 8, tbBaseStam, 0, False)
        Read.Number(&H96 + CharMod, 8, tbCurStam, 0, False)
        Read.Number(&H8F + CharMod, 8, tbBaseInt, 0, False)
        Read.Number(&H97 + CharMod, 8, tbCurInt, 0, False)
        Read.Number(&H90 + CharMod, 8, tbBaseSpirit, 0, False)
        Read.Number(&H98 + CharMod, 8, tbCurSpirit, 0, False)
        Read.Number(&H99 + CharMod, 8, tbNumAtk, 0, False)
        Read.Number(&H9A + CharMod, 8, tbAtk, 0, False)
        Read.Number(&H9B + CharMod, 8, tbAcc, 0, False)
        Read.Number(&H9C + CharMod, 8, tbNumDef, 0, False)
        Read.Number(&H9D + CharMod, 8, tbDef, 0, False)
        Read.Number(&H9E + CharMod, 8, tbEva, 0, False)
        Read.Number(&H9F + CharMod, 8, tbNumMDef, 0, False)
        Read.Number(&HA0 + CharMod, 8, tbMDef, 0, False)
        Read.Number(&HA1 + CharMod, 8, tbMEva, 0, False)
        ' The arrow counts sit two bytes above the hand indexes at &HA4 and &HA8.
        Read.Number(&HA6 + CharMod, 8, tbArrowsR, 0, False)
        Read.Number(&HAA + CharMod, 8, tbArrowsL, 0, False)

        Read.Index(&HA4 + CharMod, cmbRHand, &HFFFF)
        Read.Index(&HA8 + CharMod, cmbLHand, &HFFFF)
        Read.Index(&HAC + CharMod, cmbHead, &HFFFF)
        Read.Index(&HAE + CharMod, cmbBody, &HFFFF)
        Read.Index(&HB0 + CharMod, cmbArms, &HFFFF)
        Read.Index(&HA2 + CharMod, cmbHand, &HFFFF)

        Read.Number(&H91 + CharMod, 8, tbAddedAtk, 0, False)
        Read.Number(&H92 + CharMod, 8, tbAddedDef, 0, False)
        Read.Number(&H93 + CharMod, 8, tbAddedMDef, 0, False)

        ' Each resist bitfield lies 4 bytes after its attack counterpart: &HB2 to &HB4 against
        ' &HB6 to &HB8.
        Read.Bitfield(&HB4 + CharMod, clbAtkStatus, 0)
        Read.Bitfield(&HB2 + CharMod, clbAtkEle, 0)
        Read.Bitfield(&HB3 + CharMod, clbAtkType, 0)
        Read.Bitfield(&HB8 + CharMod, clbResistStatus, 0)
        Read.Bitfield(&HB6 + CharMod, clbResistEle, 0)
        Read.Bitfield(&HB7 + CharMod, clbResistType, 0)

    End Sub

    ''' <summary>
    ''' Writes only the name, level, experience, maximum HP and MP, base stats and the six equipment
    ''' indexes. Current values, arrows and bitfields stay as stored. It must run while CurChar and
    ''' CharMod still identify the character whose values are shown.
    ''' </summary>
    Public Sub SetSRAM()

        ' Uses the same name address as GetSRAM, so an edited name returns to the entry it came
        ' from.
        Write.CustomText(&H398 + library(CurSlot) + (CurChar * &H8), 8, GBA_FF4.Names, tbName, 1, 255)

        Write.Number(&H8B + CharMod, 8, tbLevel, 0)
        Write.Number(&HC0 + CharMod, 32, tbExp, 0)
        Write.Number(&H82 + CharMod, 16, tbMaxHP, 0)
        Write.Number(&H86 + CharMod, 16, tbMaxMP, 0)
        Write.Number(&H8C + CharMod, 8, tbBaseStr, 0)
        Write.Number(&H8D + CharMod, 8, tbBaseAgi, 0)
        Write.Number(&H8E + CharMod, 8, tbBaseStam, 0)
        Write.Number(&H8F + CharMod, 8, tbBaseInt, 0)
        Write.Number(&H90 + CharMod, 8, tbBaseSpirit, 0)

        Write.Index(&HA4 + CharMod, cmbRHand, &HFFFF)
        Write.Index(&HA8 + CharMod, cmbLHand, &HFFFF)
        Write.Index(&HAC + CharMod, cmbHead, &HFFFF)
        Write.Index(&HAE + CharMod, cmbBody, &HFFFF)
        Write.Index(&HB0 + CharMod, cmbArms, &HFFFF)
        Write.Index(&HA2 + CharMod, cmbHand, &HFFFF)

    End Sub

    ''' <summary>
    ''' Each stat offset here is its SRAM offset plus &amp;H6978. For example, level &amp;H8B
    ''' becomes &amp;H6A03 and experience &amp;HC0 becomes &amp;H6A38. The name table moves from
    ''' &amp;H398 to &amp;H6D58, a gap of &amp;H69C0 instead.
    ''' </summary>
    Public Sub GetVBA()

        ' There is no slot term: for CurChar = 3 the name entry is at &H6D58 + &H18 = &H6D70.
        Dim offset As Integer = &H6D58 + (CurChar * &H8)
        Dim length As Integer = &H8

        Read.CustomText(offset, length, GBA_FF4.Names, tbName, 1)

        Read.Number(&H6A03 + CharMod, 8, tbLevel, 0, False)
        Read.Number(&H6A38 + CharMod, 32, tbExp, 0, False)
        Read.Number(&H69F8 + CharMod, 16, tbCurHP, 0, False)
        Read.Number(&H69FA + CharMod, 16, tbMaxHP, 0, False)
        Read.Number(&H69FC + CharMod, 16, tbCurMP, 0, False)
        Read.Number(&H69FE + CharMod, 16, tbMaxMP, 0, False)
        Read.Number(&H6A04 + CharMod, 8, tbBaseStr, 0, False)
        Read.Number(&H6A0C + CharMod, 8, tbCurStr, 0, False)
        Read.Number(&H6A05 + CharMod, 8, tbBaseAgi, 0, False)
        Read.Number(&H6A0D + CharMod, 8, tbCurAgi, 0, False)
        Read.Number(&H6A06 + CharMod, 8, tbBaseStam, 0, False)
        Read.Number(&H6A0E + CharMod, 8, tbCurStam, 0, False)
        Read.Number(&H6A07 + CharMod, 8, tbBaseInt, 0, False)
        Read.Number(&H6A0F + CharMod, 8, tbCurInt, 0, False)
        Read.Number(&H6A08 + CharMod, 8, tbBaseSpirit, 0, False)
        Read.Number(&H6A10 + CharMod, 8, tbCurSpirit, 0, False)
        Read.Number(&H6A11 + CharMod, 8, tbNumAtk, 0, False)
        Read.Number(&H6A12 + CharMod, 8, tbAtk, 0, False)
        Read.Number(&H6A13 + CharMod, 8, tbAcc, 0, False)
        Read.Number(&H6A14 + CharMod, 8, tbNumDef, 0, False)
        Read.Number(&H6A15 + CharMod, 8, tbDef, 0, False)
        Read.Number(&H6A16 + CharMod, 8, tbEva, 0, False)
        Read.Number(&H6A17 + CharMod, 8, tbNumMDef, 0, False)
        Read.Number(&H6A18 + CharMod, 8, tbMDef, 0, False)
        Read.Number(&H6A19 + CharMod, 8, tbMEva, 0, False)
        Read.Number(&H6A1E + CharMod, 8, tbArrowsR, 0, False)
        Read.Number(&H6A22 + CharMod, 8, tbArrowsL, 0, False)

        Read.Index(&H6A1C + CharMod, cmbRHand, &HFFFF)
        Read.Index(&H6A20 + CharMod, cmbLHand, &HFFFF)
        Read.Index(&H6A24 + CharMod, cmbHead, &HFFFF)
        Read.Index(&H6A26 + CharMod, cmbBody, &HFFFF)
        Read.Index(&H6A28 + CharMod, cmbArms, &HFFFF)
        Read.Index(&H6A1A + CharMod, cmbHand, &HFFFF)

        Read.Number(&H6A09 + CharMod, 8, tbAddedAtk, 0, False)
        Read.Number(&H6A0A + CharMod, 8, tbAddedDef, 0, False)
        Read.Number(&H6A0B + CharMod, 8, tbAddedMDef, 0, False)

        Read.Bitfield(&H6A2C + CharMod, clbAtkStatus, 0)
        Read.Bitfield(&H6A2A + CharMod, clbAtkEle, 0)
        Read.Bitfield(&H6A2B + CharMod, clbAtkType, 0)
        Read.Bitfield(&H6A30 + CharMod, clbResistStatus, 0)
        Read.Bitfield(&H6A2E + CharMod, clbResistEle, 0)
        Read.Bitfield(&H6A2F + CharMod, clbResistType, 0)

    End Sub

    ''' <summary>
    ''' Writes the same subset as SetSRAM at the VBA addresses and leaves current values, arrows and
    ''' bitfields untouched.
    ''' </summary>
    Public Sub SetVBA()

        Write.CustomText(&H6D58 + (CurChar * &H8), 8, GBA_FF4.Names, tbName, 1, 255)

        Write.Number(&H6A03 + CharMod, 8, tbLevel, 0)
        Write.Number(&H6A38 + CharMod, 32, tbExp, 0)
        Write.Number(&H69FA + CharMod, 16, tbMaxHP, 0)
        Write.Number(&H69FE + CharMod, 16, tbMaxMP, 0)
        Write.Number(&H6A04 + CharMod, 8, tbBaseStr, 0)
        Write.Number(&H6A05 + CharMod, 8, tbBaseAgi, 0)
        Write.Number(&H6A06 + CharMod, 8, tbBaseStam, 0)
        Write.Number(&H6A07 + CharMod, 8, tbBaseInt, 0)
        Write.Number(&H6A08 + CharMod, 8, tbBaseSpirit, 0)

        Write.Index(&H6A1C + CharMod, cmbRHand, &HFFFF)
        Write.Index(&H6A20 + CharMod, cmbLHand, &HFFFF)
        Write.Index(&H6A24 + CharMod, cmbHead, &HFFFF)
        Write.Index(&H6A26 + CharMod, cmbBody, &HFFFF)
        Write.Index(&H6A28 + CharMod, cmbArms, &HFFFF)
        Write.Index(&H6A1A + CharMod, cmbHand, &HFFFF)

    End Sub

    ''' <summary>
    ''' The order matters. The Set call must run before CurChar and CharMod change, or the edits in
    ''' the controls would be written into the newly chosen character.
    ''' </summary>
    Public Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged

        ' Nothing is read or written until Loaded is set, and this includes the selection made in
        ' LoadCharacter.
        If Not Loaded Then Return

        ' A SaveType other than 0 or 1 matches no case, so the selection changes without saving or
        ' loading anything.
        Select Case SaveType

            Case 0

                SetSRAM()

                CurChar = cmbChar.SelectedIndex
                ' CharMod steps by CharSkip per character. Character 2 starts at library(CurSlot)
                ' + 2 * CharSkip.
                CharMod = library(CurSlot) + (CurChar * CharSkip)

                GetSRAM()

            Case 1

                SetVBA()

                CurChar = cmbChar.SelectedIndex
                ' This leaves out library(CurSlot), which matches the slot-free addresses in
                ' GetVBA and SetVBA.
                CharMod = (CurChar * CharSkip)

                GetVBA()

        End Select

    End Sub
End Class
End Namespace
