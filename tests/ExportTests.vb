Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports a
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Public Class ExportTests

    ''' <summary>What the save dialog does when the user presses OK: FileOk, with the file and type chosen.</summary>
    Private Shared Sub ChooseFile(form As Form1, file As String, filterIndex As Integer)
        form.savingFD.FileName = file
        form.savingFD.FilterIndex = filterIndex
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.savingFD, {New CancelEventArgs()})
    End Sub

    Private Shared Function Cells(sheet As ISheet) As String()()
        ' LastRowNum is the zero-based index of the last row, hence the +1; each cell is compared
        ' as its text.
        Return Enumerable.Range(0, sheet.LastRowNum + 1).Select(Function(r) sheet.GetRow(r).Cells.Select(Function(c) c.ToString()).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub EachFormatIsWrittenWithTheRowsAndHeadersTheGridShows()
        Ui.Run(Sub()
                   Reports.Write("1005", "k1", 0, "home,5,50,1", "blog,3,30,2")
                   Dim form = Ui.MainWindow()
                   Ui.LoadSites("A", "1005", "k1")
                   Ui.Fetch(form, 0, 0)
                   Ui.Click(form, form.pagesBtn)
                   Dim expected = {New String() {"Title", "Value", "Link", "Views"}, New String() {"home", "5", "50", "1"}, New String() {"blog", "3", "30", "2"}}
                   Dim file = Path.Combine(Reports.Folder, "export")
                   ' Export is only expected to write files outside trial mode; the Finally puts
                   ' trialMode back to True so later tests start in trial.
                   Form1.trialMode = False
                   Try
                       ' FilterIndex is one-based: 1 picks .xls, 2 picks .xlsx and 3 picks .csv,
                       ' each checked by reading the file back.
                       ChooseFile(form, file & ".xls", 1)
                       Using stream = System.IO.File.OpenRead(file & ".xls")
                           Assert.Equal(expected, Cells(New HSSFWorkbook(stream).GetSheetAt(0)))
                       End Using
                       ChooseFile(form, file & ".xlsx", 2)
                       Using stream = System.IO.File.OpenRead(file & ".xlsx")
                           Assert.Equal(expected, Cells(New XSSFWorkbook(stream).GetSheetAt(0)))
                       End Using
                       ChooseFile(form, file & ".csv", 3)
                       Assert.Equal(expected.Select(Function(row) String.Join(",", row)), System.IO.File.ReadAllLines(file & ".csv"))
                   Finally
                       Form1.trialMode = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub InTrialModeTheExportButtonShowsTheMessageAndWritesNothing()
        Ui.Run(Sub()
                   Dim form = Ui.MainWindow()
                   Ui.Click(form, form.hostnamesBtn)
                   Dim dialogShown = False
                   ' The dialog is recognised by its type name, and the handler closes it so the
                   ' click can return.
                   Ui.OnForm(Of Form)(Sub(dialog)
                                          dialogShown = True
                                          dialog.Close()
                                      End Sub, Function(f) f.GetType().Name = "DialogForm")
                   Ui.Click(form, Ui.Field(Of DevExpress.XtraBars.BarButtonItem)(form, "clickExportSelectedBtn"))
                   Assert.True(dialogShown)
                   Dim file = Path.Combine(Reports.Folder, "trial.xls")
                   ' In trial mode, choosing a file shows one box and creates no file.
                   Assert.Equal(1, Ui.MessageBoxesDuring(Sub() ChooseFile(form, file, 1)))
                   Assert.False(System.IO.File.Exists(file))
               End Sub)
    End Sub
End Class
