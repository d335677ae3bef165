Imports System.Windows.Forms
Imports Xunit

' Starts the program as its users do, through My.MyApplication.Main on a thread of its own,
' hands its main form to a check once the form is up, then closes it so that the program shuts down.
Friend Module TheProgram
    Friend Sub Run(check As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim checked = False
        Dim onIdle As EventHandler =
            Sub(sender, e)
                If checked Then Return
                checked = True
                Dim form = Application.OpenForms(0)
                Try
                    check(form)
                Catch ex As Exception
                    failure = ex
                End Try
                form.Close()
            End Sub
        Dim program As New Threading.Thread(
            Sub()
                AddHandler Application.Idle, onIdle
                Try
                    Global._500_Rummy.My.MyApplication.Main(New String() {})
                Catch ex As Exception
                    failure = ex
                Finally
                    RemoveHandler Application.Idle, onIdle
                End Try
            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        Assert.True(program.Join(60000), "The program did not shut down.")
        Assert.True(checked, "The program showed no form.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module
