''' <summary>
''' Checks both Excel menu items by reading the log that the started Excel program appends its
''' command line to, one line for each start.
''' </summary>
Public Class ExcelTests

    Private Const Log = "excel.log"

    Public Sub New()
        ' Deletes the previous test's log, since xUnit makes a new instance of the class for each
        ' test.
        File.Delete(Log)
    End Sub

    ''' <summary>Waits for the line the Excel stand-in appends, as Shell does not wait.</summary>
    Private Function ExcelStarts() As String()
        ' Reading waits for the closing line feed, so a half-written line is never read.
        WaitUntil(Function() File.Exists(Log) AndAlso File.ReadAllText(Log).EndsWith(vbLf))
        Return File.ReadAllLines(Log)
    End Function

    <Fact>
    Sub OpenExcelStartsExcel()
        Using main = StartMain()
            main.OpenExcelMenuItem.PerformClick()
            Assert.Equal({"EXCEL"}, ExcelStarts())
        End Using
    End Sub

    <Fact>
    Sub RunExcelOpensTheChosenFileInExcel()
        Dim book = Path.Combine(NewFolder(), "BOOK.XLS")
        File.WriteAllText(book, "")
        Using main = StartMain()
            OnDialog(Of RunExcel)(Sub(d)
                                      Choose(d.OpenFileDialog1, book, d.RefFileOpenButton)
                                      d.Button1.PerformClick()
                                      d.Button2.PerformClick()
                                  End Sub)
            main.RunExcelMenuItem.PerformClick()
            ' The chosen book's path follows the program name on the command line.
            Assert.Equal({"EXCEL " & book}, ExcelStarts())
        End Using
    End Sub

End Class
