' What the tests share: the stand-ins that tests/run.sh starts, and a way to answer the program's
' modal dialogs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module StandIns
    Friend Const MirolixUser As String = "tester"
    Friend Const MirolixPassword As String = "test-pass"
    Friend Const MirolixUrl As String = "http://localhost:18731/"
    Friend Const ARDataNamespace As String = "https://ar.reporting-service.example/MIROLIX-AR"
    Friend Const SqlConnection As String = "Data Source=localhost,18733;Initial Catalog=readings;User ID=tester;Password=test-pass;Encrypt=false"

    ' The ARData XML of one reading for the system sysID.
    Friend Function OneReading(sysID As String, kwh As String, regDateTime As String) As String
        Return "<ARData xmlns=""" & ARDataNamespace & """><mirolixSystem><sysType>PV</sysType><sysID>" & sysID &
            "</sysID><MonthlyData><PVmonthlyData><kwhRegistry>" & kwh & "</kwhRegistry><regDateTime>" & regDateTime &
            "</regDateTime></PVmonthlyData></MonthlyData></mirolixSystem></ARData>"
    End Function

    Friend Function ShownForm() As frmMain
        Dim form As New frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Answers the next modal dialog that main opens: answer runs on the UI thread once the dialog
    ' shows, and a dialog still open after that is closed, so a failed answer cannot hang the run.
    Friend Sub AnswerNextDialog(main As Form, answer As Action(Of Form))
        Dim answered As Boolean = False
        Dim timer As New Timer With {.Interval = 250}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot main)
                If dialog IsNot Nothing AndAlso Not answered Then
                    answered = True
                    answer(dialog)
                ElseIf answered Then
                    timer.Dispose()
                    If dialog IsNot Nothing Then dialog.Close()
                End If
            End Sub
        timer.Start()
    End Sub
End Module
