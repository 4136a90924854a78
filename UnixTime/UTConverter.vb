''' <summary>
''' A TextBox that holds a time as a UNIX time (whole seconds from 1/1/1970 00:00:00 UTC, within
''' Integer's range) or as a UTC date, and shows it in the form that CurrentDirection names:
''' Normal the date, Inverse the UNIX time. Dates are read and written with the invariant culture.
''' </summary>
Public Class UTConverter
  Inherits TextBox

  Public Enum Direction
    Normal
    Inverse
  End Enum

  Private Shared ReadOnly Epoch As New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)

  ' When set, each click turns the value the other way.
  Public Property ConvertOnClick As Boolean

  Public Property CurrentDirection As Direction

  ''' <summary>
  ''' Turns the text, UNIX time or date, into the form that CurrentDirection names. Any other
  ''' text, and a time outside the supported range, stays as typed.
  ''' </summary>
  Public Overrides Sub Refresh()
    Dim seconds As Integer
    If TryReadSeconds(Text, seconds) Then
      If CurrentDirection = Direction.Normal Then
        Text = Epoch.AddSeconds(seconds).ToString(CultureInfo.InvariantCulture)
      Else
        Text = seconds.ToString(CultureInfo.InvariantCulture)
      End If
    End If
    MyBase.Refresh()
  End Sub

  Protected Overrides Sub OnClick(ByVal e As EventArgs)
    If ConvertOnClick Then
      CurrentDirection = If(CurrentDirection = Direction.Normal, Direction.Inverse, Direction.Normal)
      Refresh()
    End If
    MyBase.OnClick(e)
  End Sub

  ' Reads a UNIX time, or a date whose UNIX time lies within Integer's range.
  Private Shared Function TryReadSeconds(ByVal value As String, ByRef seconds As Integer) As Boolean
    If Integer.TryParse(value, NumberStyles.Integer, CultureInfo.InvariantCulture, seconds) Then Return True
    Dim time As DateTime
    If Not DateTime.TryParse(value, CultureInfo.InvariantCulture, _
                             DateTimeStyles.AssumeUniversal Or DateTimeStyles.AdjustToUniversal, time) Then Return False
    Dim total As Double = Math.Floor((time - Epoch).TotalSeconds)
    If total < Integer.MinValue OrElse total > Integer.MaxValue Then Return False
    seconds = CInt(total)
    Return True
  End Function
End Class
