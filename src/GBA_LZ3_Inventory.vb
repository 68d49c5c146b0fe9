Namespace Pelnorix
Partial Public Class GBA_LZ3_Inventory

    ''' <summary>
    ''' Runs when the form loads, through Handles MyBase.Load. One call can fill several controls
    ''' from a single list: the Bottle list goes to all four bottle combo boxes, and the Dungeons
    ''' list goes to the compass, map and big key lists, so those controls share the same entry
    ''' order.
    ''' </summary>
    Public Sub Init() Handles MyBase.Load
        Pandora.IO.AddItems(GBA_LZ3.ArrowLimit, cmbArrowLimit)
        Pandora.IO.AddItems(GBA_LZ3.BombLimit, cmbBombLimit)
        Pandora.IO.AddItems(GBA_LZ3.Boomerang, cmbBoomerang)
        Pandora.IO.AddItems(GBA_LZ3.Bottle, cmbBottle1, cmbBottle2, cmbBottle3, cmbBottle4)
        Pandora.IO.AddItems(GBA_LZ3.Bow, cmbBow)
        Pandora.IO.AddItems(GBA_LZ3.Abilities, clbAbilities)
        Pandora.IO.AddItems(GBA_LZ3.Dungeons, clbCompass, clbMap, clbBigKey)
        Pandora.IO.AddItems(GBA_LZ3.Flute, cmbFlute)
        Pandora.IO.AddItems(GBA_LZ3.Lift, cmbLift)
        Pandora.IO.AddItems(GBA_LZ3.MagicMod, cmbMagicMod)
        Pandora.IO.AddItems(GBA_LZ3.Mirror, cmbMirror)
        Pandora.IO.AddItems(GBA_LZ3.Powder, cmbPowder)
        Pandora.IO.AddItems(GBA_LZ3.Shield, cmbShield)
        Pandora.IO.AddItems(GBA_LZ3.Sword, cmbSword)
        Pandora.IO.AddItems(GBA_LZ3.Tunic, cmbTunic)
    End Sub

    Public Sub GetData()
        ' Checked list boxes are read as bit fields from position 0 of each field. The compass,
        ' map and big key fields sit two apart, at &H2344, &H2346 and &H2348.
        Pandora.IO.Read.Bitfield(&H2359, clbAbilities, 0)
        Pandora.IO.Read.Bitfield(&H2344, clbCompass, 0)
        Pandora.IO.Read.Bitfield(&H2346, clbMap, 0)
        Pandora.IO.Read.Bitfield(&H2348, clbBigKey, 0)
        ' Index reads target the combo boxes that Init filled. Every one passes the same 65535
        ' argument, and SetData passes it again for the matching write.
        Pandora.IO.Read.Index(&H2321, cmbBoomerang, 65535)
        Pandora.IO.Read.Index(&H2325, cmbBottle1, 65535)
        Pandora.IO.Read.Index(&H232B, cmbBottle2, 65535)
        Pandora.IO.Read.Index(&H2331, cmbBottle3, 65535)
        Pandora.IO.Read.Index(&H2337, cmbBottle4, 65535)
        Pandora.IO.Read.Index(&H2320, cmbBow, 65535)
        Pandora.IO.Read.Index(&H232E, cmbFlute, 65535)
        Pandora.IO.Read.Index(&H2338, cmbLift, 65535)
        Pandora.IO.Read.Index(&H2336, cmbMirror, 65535)
        Pandora.IO.Read.Index(&H2324, cmbPowder, 65535)
        Pandora.IO.Read.Index(&H233E, cmbShield, 65535)
        Pandora.IO.Read.Index(&H233D, cmbSword, 65535)
        Pandora.IO.Read.Index(&H233F, cmbTunic, 65535)
        Pandora.IO.Read.Index(&H2350, cmbBombLimit, 65535)
        Pandora.IO.Read.Index(&H2351, cmbArrowLimit, 65535)
        Pandora.IO.Read.Index(&H235B, cmbMagicMod, 65535)
        ' Counters are read as 8-bit numbers, except rupees at &H2340, which is read with a width
        ' of 16.
        Pandora.IO.Read.Number(&H2357, 8, tbArrows, 0, False)
        Pandora.IO.Read.Number(&H2323, 8, tbBombs, 0, False)
        Pandora.IO.Read.Number(&H234E, 8, tbMagic, 0, False)
        Pandora.IO.Read.Number(&H234D, 8, tbCurHearts, 0, False)
        Pandora.IO.Read.Number(&H234C, 8, tbMaxHearts, 0, False)
        Pandora.IO.Read.Number(&H234F, 8, tbKeys, 0, False)
        Pandora.IO.Read.Number(&H2340, 16, tbRupees, 0, False)
        ' Each single item is a check box tied to its own offset, read with width 8 and position
        ' 0.
        Pandora.IO.Read.Bitflag(&H2322, 8, 0, cbHookshot, False)
        Pandora.IO.Read.Bitflag(&H2326, 8, 0, cbFireRod, False)
        Pandora.IO.Read.Bitflag(&H2327, 8, 0, cbIceRod, False)
        Pandora.IO.Read.Bitflag(&H2328, 8, 0, cbBombos, False)
        Pandora.IO.Read.Bitflag(&H2329, 8, 0, cbEther, False)
        Pandora.IO.Read.Bitflag(&H232A, 8, 0, cbQuake, False)
        Pandora.IO.Read.Bitflag(&H232C, 8, 0, cbLantern, False)
        Pandora.IO.Read.Bitflag(&H232D, 8, 0, cbHammer, False)
        Pandora.IO.Read.Bitflag(&H232F, 8, 0, cbNet, False)
        Pandora.IO.Read.Bitflag(&H2330, 8, 0, cbBook, False)
        Pandora.IO.Read.Bitflag(&H2332, 8, 0, cbShovel, False)
        Pandora.IO.Read.Bitflag(&H2333, 8, 0, cbSomaria, False)
        Pandora.IO.Read.Bitflag(&H2334, 8, 0, cbByrna, False)
        Pandora.IO.Read.Bitflag(&H2335, 8, 0, cbCape, False)
        Pandora.IO.Read.Bitflag(&H2339, 8, 0, cbPegasus, False)
        Pandora.IO.Read.Bitflag(&H233A, 8, 0, cbZora, False)
        Pandora.IO.Read.Bitflag(&H233B, 8, 0, cbMoonPearl, False)
    End Sub

    Public Sub SetData()
        ' Writes in the same order and to the same offsets as GetData, so a round trip with
        ' unchanged controls touches exactly the fields that were read.
        Pandora.IO.Write.Bitfield(&H2359, clbAbilities, 0)
        Pandora.IO.Write.Bitfield(&H2344, clbCompass, 0)
        Pandora.IO.Write.Bitfield(&H2346, clbMap, 0)
        Pandora.IO.Write.Bitfield(&H2348, clbBigKey, 0)
        Pandora.IO.Write.Index(&H2321, cmbBoomerang, 65535)
        Pandora.IO.Write.Index(&H2325, cmbBottle1, 65535)
        Pandora.IO.Write.Index(&H232B, cmbBottle2, 65535)
        Pandora.IO.Write.Index(&H2331, cmbBottle3, 65535)
        Pandora.IO.Write.Index(&H2337, cmbBottle4, 65535)
        Pandora.IO.Write.Index(&H2320, cmbBow, 65535)
        Pandora.IO.Write.Index(&H232E, cmbFlute, 65535)
        Pandora.IO.Write.Index(&H2338, cmbLift, 65535)
        Pandora.IO.Write.Index(&H2336, cmbMirror, 65535)
        Pandora.IO.Write.Index(&H2324, cmbPowder, 65535)
        Pandora.IO.Write.Index(&H233E, cmbShield, 65535)
        Pandora.IO.Write.Index(&H233D, cmbSword, 65535)
        Pandora.IO.Write.Index(&H233F, cmbTunic, 65535)
        Pandora.IO.Write.Index(&H2350, cmbBombLimit, 65535)
        Pandora.IO.Write.Index(&H2351, cmbArrowLimit, 65535)
        Pandora.IO.Write.Index(&H235B, cmbMagicMod, 65535)
        ' Number writes use the same widths as the reads, 8 bits and 16 for rupees, but leave out
        ' the trailing False argument that the reads pass.
        Pandora.IO.Write.Number(&H2357, 8, tbArrows, 0)
        Pandora.IO.Write.Number(&H2323, 8, tbBombs, 0)
        Pandora.IO.Write.Number(&H234E, 8, tbMagic, 0)
        Pandora.IO.Write.Number(&H234D, 8, tbCurHearts, 0)
        Pandora.IO.Write.Number(&H234C, 8, tbMaxHearts, 0)
        Pandora.IO.Write.Number(&H234F, 8, tbKeys, 0)
        Pandora.IO.Write.Number(&H2340, 16, tbRupees, 0)
        ' Flag writes pass the same width, position and False argument as the matching reads in
        ' GetData.
        Pandora.IO.Write.Bitflag(&H2322, 8, 0, cbHookshot, False)
        Pandora.IO.Write.Bitflag(&H2326, 8, 0, cbFireRod, False)
        Pandora.IO.Write.Bitflag(&H2327, 8, 0, cbIceRod, False)
        Pandora.IO.Write.Bitflag(&H2328, 8, 0, cbBombos, False)
        Pandora.IO.Write.Bitflag(&H2329, 8, 0, cbEther, False)
        Pandora.IO.Write.Bitflag(&H232A, 8, 0, cbQuake, False)
        Pandora.IO.Write.Bitflag(&H232C, 8, 0, cbLantern, False)
        Pandora.IO.Write.Bitflag(&H232D, 8, 0, cbHammer, False)
        Pandora.IO.Write.Bitflag(&H232F, 8, 0, cbNet, False)
        Pandora.IO.Write.Bitflag(&H2330, 8, 0, cbBook, False)
        Pandora.IO.Write.Bitflag(&H2332, 8, 0, cbShovel, False)
        Pandora.IO.Write.Bitflag(&H2333, 8, 0, cbSomaria, False)
        Pandora.IO.Write.Bitflag(&H2334, 8, 0, cbByrna, False)
        Pandora.IO.Write.Bitflag(&H2335, 8, 0, cbCape, False)
        Pandora.IO.Write.Bitflag(&H2339, 8, 0, cbPegasus, False)
        Pandora.IO.Write.Bitflag(&H233A, 8, 0, cbZora, False)
        Pandora.IO.Write.Bitflag(&H233B, 8, 0, cbMoonPearl, False)
    End Sub

End Class
End Namespace
