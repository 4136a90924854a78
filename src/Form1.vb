Imports System.Windows.Forms
Public Class Form1

  ''' <summary>
  ''' VB names are case-insensitive, so UTConverter1 here is the designer's UtConverter1. Each
  ''' sample value must suit the ConvertOnClick and CurrentDirection set in the designer.
  ''' </summary>
  Private Sub Form1_Load(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles MyBase.Load
    ' Set up testing values and update UTConverter controls
    UTConverter1.Text = "-885772800"   ' holds UNIX time to test On state of UTConverter1
    UTConverter2.Text = "849312000"    ' holds UNIX time to test On state of UTConverter2
    UTConverter3.Text = "999648000"    ' holds UNIX time to test Off state of UTConverter3
    ' 4000000000 is above Int32.MaxValue, which is 2147483647.
    UTConverter4.Text = "4000000000"   ' UNIX Time after supported range, Off state of UTConverter4
    UTConverter5.Text = "7/19/1960"    ' holds Date time string to test On state of UTConverter5
    UTConverter6.Text = "5/16/1933"   ' holds Date time string to test On state of UTConverter6
    UTConverter7.Text = "7/4/2008"    ' holds Date time string to test Off state of UTConverter7
    UTConverter8.Text = "6/18/3100" ' date after supported range, Off state of UTConverter8
    UTConverter1.Refresh()
    UTConverter2.Refresh()
    UTConverter3.Refresh()
    UTConverter4.Refresh()
    UTConverter5.Refresh()
    UTConverter6.Refresh()
    UTConverter7.Refresh()
    UTConverter8.Refresh()

    ' Makes Exit the active control, away from the converters.
    button1.Select()

  End Sub

  Private Sub button1_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles button1.Click
    ' If Exit button is clicked, exit
    Application.Exit()
  End Sub
End Class
