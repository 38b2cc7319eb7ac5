Imports ClassicStatusMonitor3
Imports Xunit

Public Class ReadValue1Tests

    <Fact>
    Public Sub ChargeStateNamesTheListedStatesAndNoOther()
        Assert.Equal("Resting", ReadValue1.ChargeState(0))
        Assert.Equal("BulkMppt", ReadValue1.ChargeState(4))
        Assert.Equal("EqMppt", ReadValue1.ChargeState(18))
        ' Code 1 lies between the named codes 0 and 4 but has no name of its own, so it falls back
        ' to Unknown.
        Assert.Equal("Unknown", ReadValue1.ChargeState(1))
    End Sub

    <Fact>
    Public Sub IdentityIsDecodedFromTheTestReads()
        ' The decoders read Shared arrays of ReadValue1, so each test assigns every array it uses;
        ' New Integer(98) gives 99 zeroed slots, indices 0 to 98.
        ReadValue1.ReturnedRegisters42 = New Integer(98) {}
        ' Only registers 9 through 12 are set, and the eight-character name comes from these four.
        ReadValue1.ReturnedRegisters42(9) = &H6C43
        ReadValue1.ReturnedRegisters42(10) = &H7361
        ReadValue1.ReturnedRegisters42(11) = &H6973
        ReadValue1.ReturnedRegisters42(12) = &H3163
        Assert.Equal("Classic1", ReadValue1.GetIdName(1))

        ReadValue1.responseDataB = New UShort(9) {}
        ReadValue1.responseDataB(1) = 127
        ReadValue1.responseDataB(2) = 256
        Assert.Equal("127.0.0.1", ReadValue1.GetUnitIp(1))

        ReadValue1.ReturnedRegisters = New Integer(98) {}
        ' The id prints register 11, then register 10, as four hex digits each; the MAC reads
        ' registers 7, 6 and 5 in that order as six bytes.
        ReadValue1.ReturnedRegisters(11) = &HA05
        ReadValue1.ReturnedRegisters(10) = &HABCD
        ReadValue1.ReturnedRegisters(7) = &H12
        ReadValue1.ReturnedRegisters(6) = &H3456
        ReadValue1.ReturnedRegisters(5) = &H789A
        Assert.Equal("0A05 ABCD", ReadValue1.GetDeviceId(1))
        Assert.Equal("00:12:34:56:78:9A", ReadValue1.GetDeviceMac(1))
    End Sub

    <Fact>
    Public Sub ShortReadsGiveEmptyTextButAShortNameReadThrows()
        ReadValue1.responseDataB = Nothing
        ' Six slots end at index 5 and twelve end at index 11, so the IP, id and MAC reads return
        ' empty text, but the name read lets the index error through.
        ReadValue1.ReturnedRegisters = New Integer(5) {}
        ReadValue1.ReturnedRegisters42 = New Integer(11) {}
        Assert.Equal("", ReadValue1.GetUnitIp(1))
        Assert.Equal("", ReadValue1.GetDeviceId(1))
        Assert.Equal("", ReadValue1.GetDeviceMac(1))
        Assert.Throws(Of IndexOutOfRangeException)(Function() ReadValue1.GetIdName(1))
    End Sub

End Class
