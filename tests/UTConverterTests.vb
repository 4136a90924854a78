''' <summary>
''' The rules the conversion rests on: the supported range is Integer's range of seconds, in UTC.
''' </summary>
Public Class UTConverterTests

  ''' <summary>
  ''' Each pair of rows sits on an edge of Integer's range: 2147483647 and -2147483648 convert, and
  ''' one second further on either side stays as typed.
  ''' </summary>
  <Theory>
  <InlineData(UTConverter.Direction.Normal, "2147483647", "01/19/2038 03:14:07")>
  <InlineData(UTConverter.Direction.Normal, "-2147483648", "12/13/1901 20:45:52")>
  <InlineData(UTConverter.Direction.Inverse, "1/19/2038 03:14:07", "2147483647")>
  <InlineData(UTConverter.Direction.Inverse, "12/13/1901 20:45:52", "-2147483648")>
  <InlineData(UTConverter.Direction.Normal, "2147483648", "2147483648")>
  <InlineData(UTConverter.Direction.Normal, "-2147483649", "-2147483649")>
  <InlineData(UTConverter.Direction.Inverse, "1/19/2038 03:14:08", "1/19/2038 03:14:08")>
  <InlineData(UTConverter.Direction.Inverse, "12/13/1901 20:45:51", "12/13/1901 20:45:51")>
  <InlineData(UTConverter.Direction.Normal, "", "")>
  Public Sub RefreshConvertsWithinIntegersRangeAndLeavesTheRestAsTyped(ByVal direction As UTConverter.Direction, _
                                                                      ByVal text As String, ByVal expected As String)
    ' No form or handle is needed, since Refresh converts the text directly.
    Dim converter As New UTConverter With {.CurrentDirection = direction, .Text = text}
    converter.Refresh()
    Assert.Equal(expected, converter.Text)
  End Sub
End Class
