Imports Lorvera

Public Class FrameTests
    <Fact>
    Public Sub ParseDataFramesTheCommandWithItsChecksum()
        ' "0n0000000000" adds up to &H27E. Not binds looser than +, so the checksum is the low
        ' byte of Not(&H27E + 1) = &HFD80.
        parse_data("0n0000000000")
        Assert.Equal(Chr(2) & "0n0000000000" & "80" & Chr(3), parsed_data)
    End Sub

    <Fact>
    Public Sub CalculateLrcNegatesTheByteSum()
        Assert.Equal("67", Calculate_LRC("010390030002"))
        Assert.Equal("65", Calculate_LRC("010390050002"))
    End Sub
End Class
