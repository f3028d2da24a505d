''' <summary>
''' Typed dataset for the report forms' designer binding. It holds one table, temp2, with text
''' columns a to g. It has no Fill: the report forms load the local store themselves on Load.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class reportDataSet2
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "reportDataSet2"
        Me.Namespace = "http://tempuri.org/reportDataSet2.xsd"
        Dim tabel As New Global.System.Data.DataTable("temp2")
        For Each kolom As String In "a,b,c,d,e,f,g".Split(","c)
            tabel.Columns.Add(kolom, GetType(String))
        Next
        Me.Tables.Add(tabel)
    End Sub
End Class

Namespace reportDataSet2TableAdapters

    ''' <summary>
    ''' Adapter placeholder the designer creates beside the dataset; Fill is never called.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class temp2TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class
End Namespace
