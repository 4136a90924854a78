''' <summary>
''' The program's jobs, through Form1 as the program makes and shows it.
''' </summary>
Public Class Form1Tests
  Implements IDisposable

  ''' <summary>
  ''' xUnit makes a new instance of the class for each test, so every test gets its own Form1, and
  ''' Dispose closes it afterwards.
  ''' </summary>
  Private ReadOnly form As New Form1()

  Public Sub New()
    ' Showing the form raises its Load event, so the converters hold their load-time text before
    ' any test reads it.
    form.Show()
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    form.Dispose()
  End Sub

  Private Function Converter(ByVal number As Integer) As UTConverter
    Return CType(form.Controls.Find("UtConverter" & number, True)(0), UTConverter)
  End Function

  Private Sub ClickConverter(ByVal number As Integer)
    ' OnClick is protected, so it is reached by reflection. Invoking Control's virtual method
    ' still runs UTConverter's override, which turns the value only when ConvertOnClick is set.
    GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
      .Invoke(Converter(number), New Object() {EventArgs.Empty})
  End Sub

  <Fact>
  Public Sub StartMakesForm1TheMainForm()
    Dim type = GetType(Form1).Assembly.GetType("ControlTest.My.MyApplication")
    Dim app = Activator.CreateInstance(type, True)
    Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
    ' Calling OnCreateMainForm on the application class is what assigns MainForm.
    type.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
    Assert.IsType(Of Form1)(type.GetProperty("MainForm", flags).GetValue(app))
  End Sub

  <Fact>
  Public Sub LoadShowsEachValueInItsDirectionsFormOrAsTyped()
    ' Converter 4's value is past Integer's range and 8's date is too, so both stay as typed.
    Assert.Equal(New String() {"-885772800", "11/30/1996 00:00:00", "999648000", "4000000000", _
                               "-298339200", "05/16/1933 00:00:00", "1215129600", "6/18/3100"}, _
                 Enumerable.Range(1, 8).Select(Function(n) Converter(n).Text))
  End Sub

  <Fact>
  Public Sub ClickTurnsAnOnConverterEachWayAndLeavesAnOffOne()
    ClickConverter(1)
    ' -885772800 is exactly -10252 days, so the date falls at midnight.
    Assert.Equal("12/07/1941 00:00:00", Converter(1).Text)
    ClickConverter(1)
    Assert.Equal("-885772800", Converter(1).Text)
    ClickConverter(3)
    Assert.Equal("999648000", Converter(3).Text)
    ' Converter 4's loaded value cannot convert, so an in-range value is put in first.
    Converter(4).Text = "999648000"
    Converter(4).Refresh()
    ClickConverter(4)
    Assert.Equal("09/05/2001 00:00:00", Converter(4).Text)
  End Sub

  <Fact>
  Public Sub ExitClosesTheForm()
    CType(form.Controls.Find("button1", True)(0), Button).PerformClick()
    Assert.True(form.IsDisposed)
  End Sub
End Class
