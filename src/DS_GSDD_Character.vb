Namespace Pelnorix
''' <summary>
''' Edits one character's record in a loaded save. GetData fills the controls from the record and
''' SetData writes them back. The selection and change handlers keep the side editors (combo boxes,
''' amount box, check boxes) in step with the current row of the inventory, djinn or psynergy grid.
''' </summary>
Public Class DS_GSDD_Character

#Region "Initialization"

    ''' <summary>
    ''' Fills the four pickers from the DS_GSDD lists and creates 16 rows in each of the inventory
    ''' and psynergy grids. GetInv, SetInv, GetPsy and SetPsy index rows 0 to 15 directly, so this
    ''' must run before any of them.
    ''' </summary>
    Public Sub Init() Handles MyBase.Load
        Pandora.IO.AddItems(DS_GSDD.CharacterClassDS, cmbClass)
        Pandora.IO.AddItems(DS_GSDD.EquipableItemsDS, cmbInv)
        Pandora.IO.AddItems(DS_GSDD.TheDjinn, cmbDjinn)
        Pandora.IO.AddItems(DS_GSDD.PsynergyTypesDS, cmbPsy)
        dgvInv.Rows.Add(16)
        dgvPsy.Rows.Add(16)
    End Sub

#End Region

#Region "Character"

    Public Sub GetData()
        ' This is the start of the current character's record. CharMod is CurChar * CharSkip, set
        ' in ChangeCharacter, so character 0 starts at &H7B16C itself and every offset below is
        ' relative to this.
        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Pandora.IO.Read.AsciiText(Location, 7, Me.tbName, 2)
        Pandora.IO.Read.Number(Location + &H28, 8, Me.tbLevel)

        Pandora.IO.Read.Number(Location + &H12C, 32, tbExp)

        ' Each stat has a base value and a second value stored &H24 bytes later. For example, base
        ' Atk is at &H32 and Atk at &H56, and base HP is at &H2A and max HP at &H4E.
        Pandora.IO.Read.Number(Location + &H2A, 16, tbBaseHP)
        Pandora.IO.Read.Number(Location + &H52, 16, tbCurHP)
        Pandora.IO.Read.Number(Location + &H4E, 16, tbMaxHP)
        Pandora.IO.Read.Number(Location + &H2C, 16, tbBasePP)
        Pandora.IO.Read.Number(Location + &H54, 16, tbCurPP)
        Pandora.IO.Read.Number(Location + &H50, 16, tbMaxPP)
        Pandora.IO.Read.Number(Location + &H32, 16, tbBaseAtk)
        Pandora.IO.Read.Number(Location + &H56, 16, tbAtk)
        Pandora.IO.Read.Number(Location + &H34, 16, tbBaseDef)
        Pandora.IO.Read.Number(Location + &H58, 16, tbDef)
        Pandora.IO.Read.Number(Location + &H36, 16, tbBaseAgi)
        Pandora.IO.Read.Number(Location + &H5A, 16, tbAgi)
        Pandora.IO.Read.Number(Location + &H38, 16, tbBaseLuck)
        Pandora.IO.Read.Number(Location + &H5C, 16, tbLuck)
        Pandora.IO.Read.Number(Location + &H3E, 16, tbBaseVenPow)
        Pandora.IO.Read.Number(Location + &H62, 16, tbVenPow)
        Pandora.IO.Read.Number(Location + &H40, 16, tbBaseVenRes)
        Pandora.IO.Read.Number(Location + &H64, 16, tbVenRes)
        Pandora.IO.Read.Number(Location + &H42, 16, tbBaseMerPow)
        Pandora.IO.Read.Number(Location + &H66, 16, tbMerPow)
        Pandora.IO.Read.Number(Location + &H44, 16, tbBaseMerRes)
        Pandora.IO.Read.Number(Location + &H68, 16, tbMerRes)
        Pandora.IO.Read.Number(Location + &H46, 16, tbBaseMarPow)
        Pandora.IO.Read.Number(Location + &H6A, 16, tbMarPow)
        Pandora.IO.Read.Number(Location + &H48, 16, tbBaseMarRes)
        Pandora.IO.Read.Number(Location + &H6C, 16, tbMarRes)
        Pandora.IO.Read.Number(Location + &H4A, 16, tbBaseJupPow)
        Pandora.IO.Read.Number(Location + &H6E, 16, tbJupPow)
        Pandora.IO.Read.Number(Location + &H4C, 16, tbBaseJupRes)
        Pandora.IO.Read.Number(Location + &H70, 16, tbJupRes)
        ' GetDjinn, called below, loops over tbDjinnTotal's value, so the count must be read
        ' before it.
        Pandora.IO.Read.Number(Location + &HE0, 8, tbDjinnTotal)
        Pandora.IO.Read.Index(Location + &H130, cmbClass, &HFFFF)

        GetInv()
        GetDjinn()
        GetPsy()

    End Sub

    Public Sub SetData()

        ' Only the name, level, experience, base stats, djinn count and class are written. The
        ' current and maximum values that GetData shows are left as they are in the save.
        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod

        Pandora.IO.Write.AsciiText(Location, 7, tbName, 2)
        Pandora.IO.Write.Number(Location + &H28, 8, tbLevel)

        Pandora.IO.Write.Number(Location + &H12C, 32, tbExp)

        Pandora.IO.Write.Number(Location + &H2A, 16, tbBaseHP)
        Pandora.IO.Write.Number(Location + &H2A, 16, tbBaseHP)
        Pandora.IO.Write.Number(Location + &H2C, 16, tbBasePP)
        Pandora.IO.Write.Number(Location + &H2C, 16, tbBasePP)
        Pandora.IO.Write.Number(Location + &H32, 16, tbBaseAtk)
        Pandora.IO.Write.Number(Location + &H34, 16, tbBaseDef)
        Pandora.IO.Write.Number(Location + &H36, 16, tbBaseAgi)
        Pandora.IO.Write.Number(Location + &H38, 16, tbBaseLuck)
        Pandora.IO.Write.Number(Location + &H3E, 16, tbBaseVenPow)
        Pandora.IO.Write.Number(Location + &H40, 16, tbBaseVenRes)
        Pandora.IO.Write.Number(Location + &H42, 16, tbBaseMerPow)
        Pandora.IO.Write.Number(Location + &H44, 16, tbBaseMerRes)
        Pandora.IO.Write.Number(Location + &H46, 16, tbBaseMarPow)
        Pandora.IO.Write.Number(Location + &H48, 16, tbBaseMarRes)
        Pandora.IO.Write.Number(Location + &H4A, 16, tbBaseJupPow)
        Pandora.IO.Write.Number(Location + &H4C, 16, tbBaseJupRes)
        ' The count is written before SetDjinn, which writes one byte per row of the djinn grid.
        Pandora.IO.Write.Number(Location + &HE0, 8, tbDjinnTotal)
        Pandora.IO.Write.Index(Location + &H130, cmbClass, &HFFFF)

        SetInv()
        SetDjinn()
        SetPsy()


    End Sub

    Public Sub GetInv()

        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Dim i As Integer = 0

        ' Inventory Item
        Do While i <= 15
            Dim Offset As Integer = i * 2
            ' Each of the 16 inventory slots is a 16-bit word at &HB2 + 2*i.
            Dim Value As Integer = Pandora.IO.Read.Number(Location + &HB2 + Offset, 16, &H0)

            ' Bits 0 to 8 hold the item ID, bit 9 the equipped flag (the &H200 that SetInv
            ' writes), and bits 11 and up the amount minus one. For example, &H1A05 gives ID 5,
            ' equipped, and amount (&H1A05 >> 11) + 1 = 4.
            Dim ItemID As Integer = Value And &H1FF
            Dim isEq As Boolean = Pandora.IO.Read.Bitflag(Value, 9)
            Dim Amount As Integer = (Value >> 11) + 1

            ' This is a linear search by ID. If no list entry has the ID, row i keeps whatever it
            ' already held.
            For Each Item As String In DS_GSDD.EquipableItemsDS
                If Pandora.IO.GetID(Item) = ItemID Then
                    dgvInv.Rows.Item(i).Cells(0).Value = Item
                    dgvInv.Rows.Item(i).Cells(1).Value = Amount
                    dgvInv.Rows.Item(i).Cells(2).Value = isEq
                    Exit For
                End If
            Next

            i = i + 1
        Loop

        ' Refreshes the item picker, amount box and equipped box for the selected row.
        Me.SelectedItemChanged()

    End Sub


    Public Sub SetInv()

        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Dim i As Integer = 0
        Dim Value As Integer
        Dim ID As Integer
        Dim Amount As Integer
        Dim eq As Integer

        Do While i <= 15

            Dim Offset As Integer = i * 2
            eq = &H0

            With dgvInv.Rows.Item(i)
                ID = Pandora.IO.GetID(.Cells(0).Value)
                ' This packs the slot the way GetInv unpacks it. ID 5, amount 4 and equipped give
                ' 5 Or (3 << 11) Or &H200 = &H1A05.
                Amount = (CInt(.Cells(1).Value) - 1) << 11

                If CBool(.Cells(2).Value) Then eq = &H200
            End With

            Value = ID Or Amount Or eq
            Pandora.IO.Write.Number(Location + &HB2 + Offset, 16, Value)


            i = i + 1
        Loop
    End Sub


    Public Sub ChangeItemQuantity() Handles tbAmt.ValueChanged

        ' Any exception, for example when no row is current, is ignored and the cell stays
        ' unchanged.
        Try
            dgvInv.CurrentRow.Cells(1).Value = tbAmt.Value
        Catch
            ' Do nothing
        End Try

    End Sub

    Public Sub ChangeItemEquipStatus() Handles cbEquipped.CheckedChanged

        ' The CheckState is stored in the cell, and SetInv and SelectedItemChanged read it back
        ' with CBool.
        dgvInv.CurrentRow.Cells(2).Value = cbEquipped.CheckState

    End Sub
    Public Sub ChangeItem() Handles cmbInv.SelectedIndexChanged

        dgvInv.CurrentRow.Cells(0).Value = cmbInv.SelectedItem.ToString()

    End Sub

    Public Sub SelectedItemChanged() Handles dgvInv.SelectionChanged

        ' Each control gets its own Try, so a failure on one cell does not stop the other two from
        ' updating.
        Try
            cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(0).Value
        Catch
            ' Do nothing
        End Try
        Try
            tbAmt.Value = CInt(dgvInv.CurrentRow.Cells(1).Value)
        Catch
            ' Do nothing
        End Try
        Try
            cbEquipped.Checked = CBool(dgvInv.CurrentRow.Cells(2).Value)
        Catch
            ' Do nothing
        End Try

    End Sub


    Public Sub GetDjinn()

        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Dim i As Integer = 0
        Dim Pointer As Integer
        ' A total of 0 gives -1 here, so the loop reads nothing.
        Dim Total As Integer = tbDjinnTotal.Value - 1

        ' Djinn
        Do While i <= Total
            ' Each djinn is one byte at &HD4 + i. The low 7 bits index DS_GSDD.TheDjinn by
            ' position, and bit 7 is the flag shown in column 1. For example, &H85 gives entry 5
            ' with the flag set.
            Pointer = Pandora.IO.Read.Number(Location + &HD4 + i, 7, &H0)
            dgvDjinn.Rows.Item(i).Cells(0).Value = DS_GSDD.TheDjinn(Pointer)

            dgvDjinn.Rows.Item(i).Cells(1).Value = Pandora.IO.Read.Bitflag(Location + &HD4 + i, 8, 7)

            i = i + 1
        Loop

        SelectedDjinnChanged()

    End Sub

    Public Sub SetDjinn()

        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Dim i As Integer = 0

        Do While i < dgvDjinn.RowCount()
            ' Bit 7 is rebuilt as &H80 and ORed with the djinn's ID, the reverse of the split in
            ' GetDjinn.
            Dim Flag As Integer = If(CBool(dgvDjinn.Rows.Item(i).Cells(1).Value), &H80, &H0)
            Pandora.IO.Write.Number(Location + &HD4 + i, 8, Pandora.IO.GetID(dgvDjinn.Rows.Item(i).Cells(0).Value) Or Flag)
            i = i + 1
        Loop

    End Sub


    Public Sub ChangeDjinn() Handles cmbDjinn.SelectedIndexChanged

        dgvDjinn.CurrentRow.Cells(0).Value = cmbDjinn.SelectedItem

    End Sub

    Public Sub ChangeDjinnCount() Handles tbDjinnTotal.ValueChanged

        ' The grid is rebuilt with exactly tbDjinnTotal rows and then reread from the save. Any
        ' grid edits not yet written by SetDjinn are therefore replaced.
        dgvDjinn.Rows.Clear()

        If tbDjinnTotal.Value > 0 Then
            dgvDjinn.Rows.Add(tbDjinnTotal.Value)
            GetDjinn()
        End If

    End Sub

    Public Sub SelectedDjinnChanged() Handles dgvDjinn.SelectionChanged

        ' The guard is needed because ChangeDjinnCount can leave the grid empty with no current
        ' row.
        If (dgvDjinn.CurrentRow IsNot Nothing) Then
            cmbDjinn.SelectedItem = dgvDjinn.CurrentRow.Cells(0).Value
        End If

    End Sub
    Public Sub GetPsy()
        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod
        Dim Psy As Integer
        Dim [Class] As Boolean
        Dim i As Integer = 0

        Do While i <= 15

            ' Each psynergy slot is two bytes at &H72 + 2*i. The first byte is the ID, and bit 7
            ' of the following byte is the flag that SetPsy writes as &H8000 in the 16-bit word.
            Psy = Pandora.IO.Read.Number(Location + &H72 + (i * 2), 8, &H0)
            [Class] = Pandora.IO.Read.Bitflag(Location + &H72 + (i * 2) + 1, 8, 7)

            ' This is a linear search by ID. An unmatched ID leaves row i unchanged.
            For Each item As String In DS_GSDD.PsynergyTypesDS
                If Pandora.IO.GetID(item) = Psy Then
                    dgvPsy.Rows.Item(i).Cells(0).Value = item
                    dgvPsy.Rows.Item(i).Cells(1).Value = [Class]
                    Exit For
                End If
            Next
            i = i + 1
        Loop
        SelectedPsyChanged()
    End Sub

    Public Sub SetPsy()

        Dim Location As Integer = &H7B16C + Pandora.IO.CharMod

        Dim ClassV As Integer
        Dim Psy As Integer
        Dim PsyV As Integer

        Dim i As Integer = 0
        ' Psy
        Do While i <= 15
            PsyV = i * 2
            ClassV = &H0
            Psy = Pandora.IO.GetID(dgvPsy.Rows.Item(i).Cells(0).Value)

            ' For example, ID 18 with the flag checked is written as 18 Or &H8000 = &H8012.
            If CBool(dgvPsy.Rows.Item(i).Cells(1).Value) Then ClassV = &H8000

            Pandora.IO.Write.Number(Location + &H72 + PsyV, 16, Psy Or ClassV)

            i = i + 1
        Loop
    End Sub

#Region "Character Psynergy"

    Public Sub ChangePsy() Handles cmbPsy.SelectedIndexChanged

        dgvPsy.CurrentRow.Cells(0).Value = cmbPsy.SelectedItem.ToString()

    End Sub

    Public Sub ChangeIsClassStatus() Handles cbClass.CheckedChanged

        ' The CheckState is stored in the cell, and SetPsy reads it with CBool.
        dgvPsy.CurrentRow.Cells(1).Value = cbClass.CheckState

    End Sub

    Public Sub SelectedPsyChanged() Handles dgvPsy.SelectionChanged
        ' One Try covers both assignments, so if the first one throws, the check box is not
        ' updated.
        Try
            cmbPsy.SelectedItem = dgvPsy.CurrentRow.Cells(0).Value

            cbClass.Checked = CBool(dgvPsy.CurrentRow.Cells(1).Value)

        Catch
            ' Do nothing
        End Try

    End Sub

#End Region

#End Region

#Region "Misc"

    Public Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged

        If Pandora.IO.Loaded Then

            ' Only save type 2 is handled. For any other type, switching characters does nothing.
            Select Case Pandora.IO.SaveType

                Case 2

                    ' The edits must be saved under the old CharMod before it changes. Reading
                    ' first or swapping the order would write the previous character's controls
                    ' onto the newly selected record.
                    SetData()

                    Pandora.IO.CurChar = cmbChar.SelectedIndex
                    Pandora.IO.CharMod = (Pandora.IO.CurChar * Pandora.IO.CharSkip)

                    GetData()

            End Select

        End If

    End Sub

#End Region

End Class
End Namespace
