''' <summary>
''' Checks ChargeState against each listed code, the value ReadClassic takes from the high byte of
''' the charge-state register; code 1 gives Unknown.
''' </summary>
Public Class ReadValueTests
    <Theory>
    <InlineData(0, "Resting")>
    <InlineData(3, "Absorb")>
    <InlineData(4, "BulkMppt")>
    <InlineData(5, "Float")>
    <InlineData(6, "FloatMppt")>
    <InlineData(7, "Equalize")>
    <InlineData(10, "HyperVoc")>
    <InlineData(18, "EqMppt")>
    <InlineData(1, "Unknown")>
    Public Sub ChargeStateNamesEveryListedCode(ByVal code As Integer, ByVal name As String)
        Assert.Equal(name, ReadValue1.ChargeState(code))
    End Sub
End Class
