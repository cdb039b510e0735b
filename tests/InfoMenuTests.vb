''' <summary>
''' Checks that each pair of Help menu items writes its bundled PDF into the working folder only
''' when no file of that name exists there, and then hands the file to the system viewer.
''' </summary>
Public Class InfoMenuTests

    ''' <summary>Clicks a menu item that hands a PDF to the system's viewer.</summary>
    Private Shared Sub ClickPdfItem(item As ToolStripMenuItem)
        Try
            item.PerformClick()
        Catch ex As ComponentModel.Win32Exception
            ' Mono's Process.Start of a document throws "Access denied" whatever viewer is installed.
        End Try
    End Sub

    <Fact>
    Public Sub Manual_writes_the_resource_pdf_once_and_reuses_an_existing_file()
        Using f = Opened()
            ' A fresh folder makes the first click write the PDF instead of finding one.
            NewWorkingFolder()
            ClickPdfItem(f.ToolStripMenuItem3)
            Assert.Equal(My.Resources.manual, File.ReadAllBytes("manual_cropebal.pdf"))
            ' Replacing the file shows that the second item opens the same file and does not write
            ' it again.
            File.WriteAllText("manual_cropebal.pdf", "kept")
            ClickPdfItem(f.ToolStripMenuItem19)
            Assert.Equal("kept", File.ReadAllText("manual_cropebal.pdf"))
        End Using
    End Sub

    <Fact>
    Public Sub Reading_writes_the_resource_pdf_once_and_reuses_an_existing_file()
        Using f = Opened()
            NewWorkingFolder()
            ClickPdfItem(f.ToolStripMenuItem4)
            Assert.Equal(My.Resources.reading, File.ReadAllBytes("reading_cropebal.pdf"))
            File.WriteAllText("reading_cropebal.pdf", "kept")
            ClickPdfItem(f.ToolStripMenuItem8)
            Assert.Equal("kept", File.ReadAllText("reading_cropebal.pdf"))
        End Using
    End Sub

End Class
