' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' Export of GridControl's rows: MainView (a GridView) gives the columns (FieldName, Caption) and
' DataSource the rows. Not written yet.

Namespace DevExpress.XtraGrid

    Partial Public Class GridControl

        Public Sub ExportToXls(filePath As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub ExportToCsv(filePath As String)
            Throw New NotImplementedException()
        End Sub

    End Class

End Namespace
