''' <summary>
''' Describes a fixed-length record of 11,902 bytes made of single-byte fields, one Int32 and
''' fixed-size byte arrays, stored one after another in declaration order. Many settings come as
''' Allies/Axis pairs of adjacent bytes. Text-like fields such as the operation name and
''' descriptions are kept as raw byte arrays, so no text encoding is applied inside the structure.
''' Since each field's offset depends on the sizes of all fields before it, the byte counts in the
''' comments below follow from summing those sizes.
''' </summary>
Module DataStructure
    ''' <summary>
    ''' VBFixedArray(n) gives bounds 0 to n, so it holds n + 1 bytes; VBFixedArray(10) is 11 bytes.
    ''' Fields follow one another in this order, so reordering or resizing one shifts every later
    ''' field.
    ''' </summary>
    Public Structure LSASaveGameHeader

        ''' <summary>
        ''' Offset 0, the first byte of the record.
        ''' </summary>
        Dim PlayerSide As Byte
        <VBFixedArray(10)> Dim unk1() As Byte
        Dim AlliesDifficulty As Byte
        <VBFixedArray(2)> Dim unk2() As Byte
        Dim AxisDifficulty As Byte
        <VBFixedArray(2)> Dim unk3() As Byte
        Dim AlliesAlwaysSeeTheEnemy As Byte
        Dim AxisAlwaysSeeTheEnemy As Byte
        Dim AlliesAlwaysHaveFullEnemyInfo As Byte
        Dim AxisAlwaysHaveFullEnemyInfo As Byte
        Dim AlliesAlwayObeyOrders As Byte
        Dim AxisAlwayObeyOrders As Byte
        <VBFixedArray(1)> Dim unk4() As Byte
        Dim AlliesNeverActOnInitiative As Byte
        Dim AxisNeverActOnInitiative As Byte
        Dim unk5 As Byte
        Dim WhenTimeExpiresIn As Byte
        Dim AfterTakingAllVLs As Byte
        Dim TwoMinuteWarning As Byte
        Dim WhenForceMoraleGetsTooLow As Byte
        Dim unk6 As Byte
        ''' <summary>
        ''' With the field sizes above read in order, this 4-byte value starts at byte 36 of the
        ''' header.
        ''' </summary>
        Dim Timer As Int32
        ''' <summary>
        ''' Follows the 4-byte Timer, so it starts at byte 40; this 2-byte array and the single unk8
        ''' byte put unk9's 33 bytes at 43 to 75.
        ''' </summary>
        <VBFixedArray(1)> Dim unk7() As Byte
        Dim unk8 As Byte
        <VBFixedArray(32)> Dim unk9() As Byte
        ''' <summary>
        ''' From here, 21 pairs of a 10-byte array and a 30-byte array alternate, 40 bytes per pair,
        ''' covering bytes 76 to 915.
        ''' </summary>
        <VBFixedArray(9)> Dim unk10() As Byte
        <VBFixedArray(29)> Dim unk11() As Byte

        <VBFixedArray(9)> Dim unk12() As Byte
        <VBFixedArray(29)> Dim unk13() As Byte
        <VBFixedArray(9)> Dim unk14() As Byte
        <VBFixedArray(29)> Dim unk15() As Byte
        <VBFixedArray(9)> Dim unk16() As Byte
        <VBFixedArray(29)> Dim unk17() As Byte
        <VBFixedArray(9)> Dim unk18() As Byte
        <VBFixedArray(29)> Dim unk19() As Byte
        <VBFixedArray(9)> Dim unk20() As Byte
        <VBFixedArray(29)> Dim unk21() As Byte
        <VBFixedArray(9)> Dim unk22() As Byte
        <VBFixedArray(29)> Dim unk23() As Byte
        <VBFixedArray(9)> Dim unk24() As Byte
        <VBFixedArray(29)> Dim unk25() As Byte
        <VBFixedArray(9)> Dim unk26() As Byte
        <VBFixedArray(29)> Dim unk27() As Byte
        <VBFixedArray(9)> Dim unk28() As Byte
        <VBFixedArray(29)> Dim unk29() As Byte
        <VBFixedArray(9)> Dim unk30() As Byte
        <VBFixedArray(29)> Dim unk31() As Byte
        <VBFixedArray(9)> Dim unk32() As Byte
        <VBFixedArray(29)> Dim unk33() As Byte
        <VBFixedArray(9)> Dim unk34() As Byte
        <VBFixedArray(29)> Dim unk35() As Byte
        <VBFixedArray(9)> Dim unk36() As Byte
        <VBFixedArray(29)> Dim unk37() As Byte
        <VBFixedArray(9)> Dim unk38() As Byte
        <VBFixedArray(29)> Dim unk39() As Byte
        <VBFixedArray(9)> Dim unk40() As Byte
        <VBFixedArray(29)> Dim unk41() As Byte
        <VBFixedArray(9)> Dim unk42() As Byte
        <VBFixedArray(29)> Dim unk43() As Byte
        <VBFixedArray(9)> Dim unk44() As Byte
        <VBFixedArray(29)> Dim unk45() As Byte
        <VBFixedArray(9)> Dim unk46() As Byte
        <VBFixedArray(29)> Dim unk47() As Byte
        <VBFixedArray(9)> Dim unk48() As Byte
        <VBFixedArray(29)> Dim unk49() As Byte
        <VBFixedArray(9)> Dim unk50() As Byte
        <VBFixedArray(29)> Dim unk51() As Byte
        ''' <summary>
        ''' 729 bytes at 916 to 1644, then unk53's 11 bytes at 1645 to 1655.
        ''' </summary>
        <VBFixedArray(728)> Dim unk52() As Byte
        <VBFixedArray(10)> Dim unk53() As Byte

        ''' <summary>
        ''' 260 bytes at 1656 to 1915.
        ''' </summary>
        <VBFixedArray(259)> Dim SaveGameType() As Byte

        ''' <summary>
        ''' 52 bytes at 1916 to 1967, then unk54's 13 bytes, so the Allies description begins at
        ''' 1981.
        ''' </summary>
        <VBFixedArray(51)> Dim Operation() As Byte

        <VBFixedArray(12)> Dim unk54() As Byte

        ''' <summary>
        ''' VBFixedArray(4095) gives 4096 bytes for each side's description.
        ''' </summary>
        <VBFixedArray(4095)> Dim AlliesOperationDescription() As Byte

        ''' <summary>
        ''' Starts at byte 6077, right after the Allies description's 4096 bytes.
        ''' </summary>
        <VBFixedArray(4095)> Dim AxisOperationDescription() As Byte
        <VBFixedArray(1440)> Dim unk55() As Byte
        ''' <summary>
        ''' 288 bytes at 11614 to 11901, the end of the record, which follows unk55's 1441 bytes.
        ''' </summary>
        <VBFixedArray(287)> Dim UsedDataFile() As Byte

    End Structure
End Module
