''' <summary>
''' Appends a Fahrenheit-to-Celsius table from -60 to 120 in steps of 10 to txtTemps on each click,
''' counting conversions in NumberCalls.
''' </summary>
Public Class frmDebug
    Private NumberCalls As Integer = 0

   Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
      Dim Fahrenheit, Celsius As Integer
      For Fahrenheit = -60 To 120 Step 10
         Celsius = FtoC(Fahrenheit)
         txtTemps.Text = txtTemps.Text & Format(Fahrenheit, "0") & " " & _
         Format(Celsius, "0") & vbCrLf
      Next
   End Sub

   ''' <summary>
   ''' The division is rounded when stored as Integer, so -60 yields -51 (from -51.11).
   ''' </summary>
   Private Function FtoC(ByVal F As Integer) As Integer
      ' Convert Fahrenheit to celsius as an integer
      FtoC = (F - 32) * 5 / 9
      NumberCalls = NumberCalls + 1
   End Function

End Class
