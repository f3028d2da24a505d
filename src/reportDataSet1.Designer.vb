''' <summary>
''' Typed dataset for the report forms' designer binding. It holds one table, temp, with text
''' columns a to m. It has no Fill: the report forms load the local store themselves on Load.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class reportDataSet1
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "reportDataSet1"
        Me.Namespace = "http://tempuri.org/reportDataSet1.xsd"
        Dim tabel As New Global.System.Data.DataTable("temp")
        For Each kolom As String In "a,b,c,d,e,f,g,h,i,j,k,l,m".Split(","c)
            tabel.Columns.Add(kolom, GetType(String))
        Next
        Me.Tables.Add(tabel)
    End Sub
End Class

Namespace reportDataSet1TableAdapters

    ''' <summary>
    ''' Adapter placeholder the designer creates beside the dataset; Fill is never called.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class tempTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class
End Namespace
