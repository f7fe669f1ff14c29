''' <summary>
''' Uses xUnit to check that SIGDN is UInteger-backed with the address-bar value, and that SIIGBF
''' members combine and print as flags.
''' </summary>
Public Class ShellEnumsTests
    <Fact>
    Public Sub SigdnIsUIntegerWithAddressBarCode()
        Assert.Equal(GetType(UInteger), [Enum].GetUnderlyingType(GetType(SIGDN)))
        Assert.Equal(&H8007C001UI, CUInt(SIGDN.PARENTRELATIVEFORADDRESSBAR))
    End Sub

    <Fact>
    Public Sub SiigbfCombinesAsFlags()
        Assert.Equal("SIIGBF_BIGGERSIZEOK, SIIGBF_ICONONLY", (SIIGBF.SIIGBF_BIGGERSIZEOK Or SIIGBF.SIIGBF_ICONONLY).ToString())
        ' A zero value means RESIZETOFIT is the default when no other flag is set.
        Assert.Equal(0, CInt(SIIGBF.SIIGBF_RESIZETOFIT))
    End Sub
End Class
