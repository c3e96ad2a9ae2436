' The program's two jobs, as a user meets them: one class, so that no two forms run at once.
Public Class JobTests

    <Fact>
    Public Sub ShowTemperaturesListsFahrenheitBesideRoundedCelsiusAndAppendsOnEachClick()
        Using form As New frmDebug()
            form.Show()
            form.btnShow.PerformClick()
            Dim once As String = form.txtTemps.Text
            ' The temperatures run from -60 to 120 in steps of 10, giving 19 lines; each ends with
            ' vbCrLf, so Split yields one empty trailing piece that the minus one drops.
            Assert.Equal(19, Split(once, vbCrLf).Length - 1)
            ' -60 F gives (-60 - 32) * 5 / 9 = -51.1, shown as -51.
            Assert.StartsWith("-60 -51" & vbCrLf, once)
            ' 0 F gives -17.8, shown as -18, so Celsius is rounded rather than truncated; 10 F
            ' gives -12.2, shown as -12.
            Assert.Contains(vbCrLf & "0 -18" & vbCrLf & "10 -12" & vbCrLf, once)
            Assert.EndsWith(vbCrLf & "120 49" & vbCrLf, once)
            form.btnShow.PerformClick()
            ' A second click appends the same block instead of replacing it.
            Assert.Equal(once & once, form.txtTemps.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensFrmDebugAsMainFormAndClosingItEndsTheRun()
        Dim mainForm As Form = Nothing
        Dim failure As Exception = Nothing
        Dim run As New Threading.Thread(
            Sub()
                Dim closer As New Timer With {.Interval = 500}
                AddHandler closer.Tick,
                    Sub()
                        closer.Stop()
                        mainForm = Application.OpenForms(0)
                        mainForm.Close()
                    End Sub
                closer.Start()
                Try
                    ' Blocks until the main form closes and ends the run.
                    GetType(frmDebug).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        run.SetApartmentState(Threading.ApartmentState.STA)
        run.Start()
        ' A 30-second limit makes a run that never ends fail rather than hang.
        Assert.True(run.Join(30000), "closing the main form did not end the run")
        Assert.Null(failure)
        Assert.IsType(Of frmDebug)(mainForm)
        Assert.Equal("Debug Example", mainForm.Text)
    End Sub

End Class
