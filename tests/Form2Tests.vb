' A console program rather than a test host, so that Application.StartupPath is this folder, where
' the build copies informes\Informe-clientes.rdlc. It ends with the line "N passed, N failed".
Module Form2Tests
    Private passed, failed As Integer
    Private loadFailure As Exception

    Function Main() As Integer
        ' Mono's Windows Forms hands an exception thrown in Form2_Load to this event, not to the caller of Show.
        AddHandler Application.ThreadException, Sub(sender, e) loadFailure = e.Exception
        Run("Form2 shows the customers report with demoParametro", AddressOf ShowsReportWithParameter)
        Run("Form2 fails naming a missing report or an undeclared parameter", AddressOf FailsNamingWhatIsMissing)
        Console.WriteLine($"{passed} passed, {failed} failed")
        Return If(failed = 0, 0, 1)
    End Function

    Private Sub Run(name As String, test As Action)
        Try
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.ToString())
        End Try
    End Sub

    ''' <summary>Shows Form2, so that Form2_Load runs, and returns the lines its ReportViewer shows.</summary>
    Private Function ShownReport() As String
        loadFailure = Nothing
        Using form As New Form2()
            form.Show()
            If loadFailure IsNot Nothing Then Throw loadFailure
            Dim viewer = form.Controls.OfType(Of ReportViewer)().Single()
            Return String.Join(vbLf, viewer.Controls.Cast(Of Control)().Select(Function(c) c.Text))
        End Using
    End Function

    Private Sub ShowsReportWithParameter()
        Dim shown = ShownReport()
        If shown <> "Informe de clientes" & vbLf & "El texto de la demo mediante programación" Then
            Throw New Exception("Shown: " & shown)
        End If
    End Sub

    Private Sub FailsNamingWhatIsMissing()
        Dim report = Path.Combine(Application.StartupPath, "informes", "Informe-clientes.rdlc")
        Dim original = File.ReadAllText(report)
        Try
            File.Delete(report)
            ExpectFailureNaming("Informe-clientes.rdlc")
            File.WriteAllText(report, original.Replace("Name=""demoParametro""", "Name=""otroParametro"""))
            ExpectFailureNaming("demoParametro")
        Finally
            File.WriteAllText(report, original)
        End Try
    End Sub

    Private Sub ExpectFailureNaming(missing As String)
        Try
            ShownReport()
        Catch ex As Exception When ex.Message.Contains(missing)
            Return
        End Try
        Throw New Exception("No error naming " & missing)
    End Sub
End Module
