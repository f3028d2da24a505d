' Plain stand-in for the Word interop library: the Word host program can't be had here, so it takes the calls, opens nothing real and merges nothing.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdMailMergeMainDocType
        wdFormLetters = 0
    End Enum

    Public Enum WdMailMergeDestination
        wdSendToNewDocument = 0
    End Enum

    Public Enum WdSaveFormat
        wdFormatPDF = 17
    End Enum

    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
    End Enum

    Public Enum WdLineEndingType
        wdCRLF = 0
    End Enum

    <System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Private ReadOnly dokumen As New Documents
        Private ReadOnly normal As New Template
        Private ReadOnly basic As New WordBasicObject

        Public Property Visible As Boolean

        Public ReadOnly Property Documents As Documents
            Get
                Return dokumen
            End Get
        End Property

        Public ReadOnly Property NormalTemplate As Template
            Get
                Return normal
            End Get
        End Property

        Public ReadOnly Property WordBasic As Object
            Get
                Return basic
            End Get
        End Property

        Public Sub Quit(Optional SaveChanges As Object = Nothing)
        End Sub
    End Class

    Friend Class WordBasicObject
        Public Sub DisableAutoMacros()
        End Sub
    End Class

    Public Class Template
        Public Property Saved As Boolean
    End Class

    Public Class Documents
        Public Function Open(FileName As Object, Optional ConfirmConversions As Object = Nothing, Optional [ReadOnly] As Object = Nothing,
                             Optional AddToRecentFiles As Object = Nothing, Optional PasswordDocument As Object = Nothing,
                             Optional PasswordTemplate As Object = Nothing, Optional Revert As Object = Nothing) As Document
            ' Open returns a new empty document for any file name, whether the file exists or not.
            ' Word opens the file and throws when it is missing.
            Return New Document
        End Function
    End Class

    Public Class _Document
        Private ReadOnly gabung As New MailMerge

        Public ReadOnly Property MailMerge As MailMerge
            Get
                Return gabung
            End Get
        End Property

        Public Sub Close(Optional SaveChanges As Object = Nothing)
        End Sub

        ''' <summary>
        ''' SaveAs writes no file here, so no PDF appears even with wdFormatPDF, unlike Word.
        ''' </summary>
        Public Sub SaveAs(FileName As Object, Optional FileFormat As Object = Nothing, Optional LockComments As Object = Nothing,
                          Optional Password As Object = Nothing, Optional AddToRecentFiles As Object = Nothing,
                          Optional WritePassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                          Optional EmbedTrueTypeFonts As Object = Nothing, Optional SaveNativePictureFormat As Object = Nothing,
                          Optional SaveFormsData As Object = Nothing, Optional SaveAsAOCELetter As Object = Nothing,
                          Optional Encoding As Object = Nothing, Optional InsertLineBreaks As Object = Nothing,
                          Optional AllowSubstitutions As Object = Nothing, Optional LineEnding As Object = Nothing,
                          Optional AddBiDiMarks As Object = Nothing, Optional CompatibilityMode As Object = Nothing)
        End Sub
    End Class

    Public Class Document
        Inherits _Document
    End Class

    Public Class MailMerge
        Public Property MainDocumentType As WdMailMergeMainDocType
        Public Property Destination As WdMailMergeDestination

        Public Sub OpenDataSource(Name As String, Optional Format As Object = Nothing, Optional ConfirmConversions As Object = Nothing,
                                  Optional [ReadOnly] As Object = Nothing, Optional LinkToSource As Object = Nothing,
                                  Optional AddToRecentFiles As Object = Nothing, Optional PasswordDocument As Object = Nothing,
                                  Optional PasswordTemplate As Object = Nothing, Optional Revert As Object = Nothing,
                                  Optional WritePasswordDocument As Object = Nothing, Optional WritePasswordTemplate As Object = Nothing,
                                  Optional Connection As Object = Nothing, Optional SQLStatement As Object = Nothing,
                                  Optional SQLStatement1 As Object = Nothing, Optional OpenExclusive As Object = Nothing,
                                  Optional SubType As Object = Nothing)
        End Sub

        ''' <summary>
        ''' Execute merges nothing and makes no new document here, while Word with
        ''' wdSendToNewDocument creates the merged document.
        ''' </summary>
        Public Sub Execute()
        End Sub
    End Class

End Namespace
