''' <summary>
''' Typed dataset for the report forms' designer binding. It holds one table, temp, with text
''' columns a to k. It has no Fill: the report forms load the local store themselves on Load.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class reportDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "reportDataSet"
        Me.Namespace = "http://tempuri.org/reportDataSet.xsd"
        Dim tabel As New Global.System.Data.DataTable("temp")
        For Each kolom As String In "a,b,c,d,e,f,g,h,i,j,k".Split(","c)
            tabel.Columns.Add(kolom, GetType(String))
        Next
        Me.Tables.Add(tabel)
    End Sub
End Class

Namespace reportDataSetTableAdapters

    ''' <summary>
    ''' Adapter placeholder the designer creates beside the dataset; Fill is never called.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class tempTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class
End Namespace
