Public Class Form2
    ''' <summary>
    ''' The informes\Informe-clientes.rdlc file must sit beside the executable, and "demoParametro"
    ''' must match a parameter declared in that report.
    ''' </summary>
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Declaramos variable que almacenara el parametro a enviar al informe
        Dim parametroInforme As New Microsoft.Reporting.WinForms.ReportParameter("demoParametro", "El texto de la demo mediante programación")

        'Ruta del informe que indico en la ruta donde esta el ejecutable .exe
        'recordar que debe ir el informe junto a los ejecutables
        Dim rutaInforme As String = Application.StartupPath & "\informes\Informe-clientes.rdlc"

        'Asignacion de ruta donde esta el informe. para poder usarlo en el visor
        ReportViewer1.LocalReport.ReportPath = rutaInforme

        'Modo de procesado del informe
        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

        'Envio de parametros
        Me.ReportViewer1.LocalReport.SetParameters(parametroInforme)

        ' Render only after the path and parameters are set, so the report shows them.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
