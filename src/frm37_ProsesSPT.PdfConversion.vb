' Converts one Word document to PDF by driving a hidden Word instance through COM interop. Convert
' opens the source with auto macros disabled, deletes any existing PDF of the same name in the
' output folder, saves the document as PDF, and closes it. The Finally block releases the COM
' objects and quits Word, so the Word process is shut down even when opening or saving fails.
Imports C1.C1Excel.C1XLBook
Imports C1.C1Excel
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports vb = Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.IO
Imports System.Security
Imports System.Runtime.InteropServices

Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts one document to PDF. fileName and sourceFolder choose the input; the PDF is
    ''' written to outputFolder.
    ''' </summary>
    Public Shared Sub Convert(ByVal fileName As String, _
                              ByVal sourceFolder As String, _
                              ByVal outputFolder As String)
        ' Both are declared outside Try so that Finally can release whichever object was actually
        ' created.
        Dim wordApplication As Word.Application = Nothing
        Dim wordDocument As Word.Document = Nothing
        Try
            wordApplication = New Word.Application
            wordApplication.Visible = False

            'prevents macro virus dialog box when opening .docm files
            wordApplication.WordBasic.DisableAutoMacros()

            ' open the word document in background
            wordDocument = wordApplication.Documents.Open(sourceFolder + "\" + fileName, _
            ConfirmConversions:=False, ReadOnly:=False, AddToRecentFiles:=False, Revert:=False)

            ' saveas PDF document
            If wordDocument IsNot Nothing Then
                ' The file extension is swapped, e.g. "letter.docx" becomes "letter.pdf".
                Dim target As String = outputFolder + "\" + Path.ChangeExtension(fileName, ".pdf")
                ' File.Delete does nothing when the file is missing, so any earlier PDF with this
                ' name is removed before saving.
                File.Delete(target)
                ' The positional arguments follow Word's SaveAs parameter order, and the second
                ' one selects PDF output.
                wordDocument.SaveAs(target, Word.WdSaveFormat.wdFormatPDF, False, , True, , False, False, True, True, False, _
                                    System.Reflection.Missing.Value, False, False, Word.WdLineEndingType.wdCRLF, False)

                wordDocument.Close(False)
                Marshal.ReleaseComObject(wordDocument)
                ' Clearing the variable stops Finally from releasing the same document a second
                ' time.
                wordDocument = Nothing
            End If

        Catch ex As Exception
            ' Finally still runs before the exception reaches the caller.
            Throw ex
        Finally
            If wordDocument IsNot Nothing Then
                Marshal.ReleaseComObject(wordDocument)
                wordDocument = Nothing
            End If
            If wordApplication IsNot Nothing Then
                ' Quit runs on both success and failure, so the hidden Word process started above
                ' does not stay running.
                wordApplication.Quit()
                Marshal.ReleaseComObject(wordApplication)
                wordApplication = Nothing
            End If
        End Try
        ' This is reached only after a successful conversion, because exceptions are rethrown
        ' above.
        MsgBox("Your PDF file is here c:\libraries\Music")
    End Sub

End Class
