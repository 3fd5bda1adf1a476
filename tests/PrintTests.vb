''' <summary>
''' File > Print and Print Preview. The default printer is the cups-pdf queue that the README
''' sets up, which writes each job as a PDF into ~/PDF.
''' </summary>
Public Class PrintTests
    Inherits ListTest

    <Fact>
    Public Sub PrintWritesFourSlotsAPageWithFieldsAndAliases()
        ' The PDF folder is created first so that listing it works when it is empty, and any files
        ' already there are excluded from the search.
        Dim Output = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(Output)
        Dim Before = IO.Directory.GetFiles(Output, "*.pdf")
        ' Six names at four slots a page give page 1 with Ann to Dee and page 2 with Eve and Fay.
        WriteList("Friends.lst", "Ann", "Bob", "Cy", "Dee", "Eve", "Fay")
        Dim Main = Start()
        Main.OpenList("Friends.lst")
        Main.mnuPrint.PerformClick()

        Dim Printed As String = Nothing
        ' Polls every half second, for up to a minute, for a PDF that was not there before.
        For Tries = 1 To 120
            Printed = IO.Directory.GetFiles(Output, "*.pdf").Except(Before).FirstOrDefault()
            If Printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(Printed)
        Threading.Thread.Sleep(1000)
        ' pdftotext -layout writes to standard output because of the trailing "-"; pages are
        ' separated by form feeds, so splitting on character 12 gives one string per page, with
        ' only blanks after the last.
        Dim Reader = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Pages = Reader.StandardOutput.ReadToEnd().Split(ChrW(12))
        Reader.WaitForExit()

        Assert.Contains("Page 1", Pages(0))
        Assert.Contains("List: Friends.lst", Pages(0))
        Assert.Matches("Name: +Ann", Pages(0))
        Assert.Matches("Real Name: +Ann 1", Pages(0))
        Assert.Matches("Other: +Dee 8", Pages(0))
        Assert.Contains("Deeie", Pages(0))
        Assert.Contains("Deeo", Pages(0))
        Assert.DoesNotContain("Eve", Pages(0))
        Assert.Contains("Page 2", Pages(1))
        Assert.Matches("Name: +Eve", Pages(1))
        Assert.Matches("Other: +Fay 8", Pages(1))
        Assert.Contains("Fayie", Pages(1))
        Assert.True(Pages.Skip(2).All(Function(P) P.Trim() = ""))
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsTheSamePagesAndCloses()
        WriteList("Friends.lst", "Ann", "Bob", "Cy", "Dee", "Eve", "Fay", "Gus", "Hal")
        Dim Main = Start()
        Main.OpenList("Friends.lst")
        Dim Preview = Main.PrintPreviewDialog.PrintPreviewControl
        ' The page count is read from the preview control's private page_infos array, which is
        ' Nothing until the preview has laid out its pages, so the answer waits for it.
        Dim Shown = Function() CType(Preview.GetType().GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Preview), Array)
        ' The second time slots 5 to 7 are emptied, and Hal in slot 8 still gets a page.
        For Each Deleted In {"", "Eve Fay Gus"}
            For Each Name In Deleted.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                Main.cboName.Text = Name
                Main.btnNameDelete.PerformClick()
            Next
            Dim Pages = 0
            Answer(Function(F) F Is Main.PrintPreviewDialog AndAlso Shown() IsNot Nothing, Sub(F)
                                                                                              Pages = Shown().Length
                                                                                              F.Close()
                                                                                          End Sub)
            Main.mnuPrintPreview.PerformClick()
            ' Both rounds expect two pages, and the dialog closed by the answer must be hidden
            ' afterwards.
            Assert.Equal(2, Pages)
            Assert.False(Main.PrintPreviewDialog.Visible)
        Next
    End Sub
End Class
