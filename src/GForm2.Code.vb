Partial Public Class GForm2

    ''' <summary>
    ''' Shows the program's version on every page.
    ''' </summary>
    Private Sub InitializeForm()
        Dim strVersion As String = My.Application.Info.Version.ToString()
        For Each label As DevExpress.XtraEditors.LabelControl In New DevExpress.XtraEditors.LabelControl() {LabelVersion1, LabelVersion2, LabelVersion3, LabelVersion4, LabelVersion5, LabelVersion6}
            label.Text = strVersion
        Next
    End Sub

End Class
