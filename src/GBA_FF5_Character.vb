Namespace Pelnorix
''' <summary>
''' Characters page. GBA_FF5_Main sets Pandora.IO.CharMod = base + CurChar * CharSkip before each
''' Get/Set call, and this page's selector sets CurChar. Where an FF5 character's fields sit in a
''' save is not known to the program, so the page holds the selector alone and the Get/Set members
''' read and write no field.
''' </summary>
Public Class GBA_FF5_Character

    Public Sub LoadCharacter() Handles Me.Load
        ' This raises SelectedIndexChanged; ChangeCharacter returns early while Loaded is False.
        cmbChar.SelectedIndex = 0
    End Sub

    Public Sub GetSRAM()
    End Sub

    Public Sub SetSRAM()
    End Sub

    Public Sub GetVBA()
    End Sub

    Public Sub SetVBA()
    End Sub

    Public Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged
        If Not Pandora.IO.Loaded Then Return

        ' The shown character is written back before CurChar and CharMod change, then the picked
        ' one is read.
        Select Case Pandora.IO.SaveType
            Case 0
                SetSRAM()
                Pandora.IO.CurChar = cmbChar.SelectedIndex
                Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + Pandora.IO.CurChar * Pandora.IO.CharSkip
                GetSRAM()
            Case 1
                SetVBA()
                Pandora.IO.CurChar = cmbChar.SelectedIndex
                Pandora.IO.CharMod = Pandora.IO.CurChar * Pandora.IO.CharSkip
                GetVBA()
        End Select
    End Sub
End Class
End Namespace
