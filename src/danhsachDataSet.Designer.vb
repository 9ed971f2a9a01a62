'Typed DataSet of the danhsach database (table "danh ba"), with its TableAdapter.
'The database is the SQLite file danhsach.db beside the program.

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class danhsachDataSet
    Inherits Global.System.Data.DataSet

    Private tabledanh_ba As danh_baDataTable

    Public Sub New()
        MyBase.New()
        Me.tabledanh_ba = New danh_baDataTable()
        MyBase.Tables.Add(Me.tabledanh_ba)
    End Sub

    Public ReadOnly Property danh_ba() As danh_baDataTable
        Get
            Return Me.tabledanh_ba
        End Get
    End Property

    Partial Public Class danh_baDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("danh ba")
            Me.Columns.Add("Tên công ty", GetType(String))
            Me.Columns.Add("Địa chỉ", GetType(String))
            Me.Columns.Add("CN Tuynel", GetType(Double))
            Me.Columns.Add("CN  VSBK", GetType(Double))
            Me.Columns.Add("CN Hoffman", GetType(Double))
            Me.Columns.Add("Thủ công", GetType(Double))
        End Sub
    End Class
End Class

Namespace danhsachDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class danh_baTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As danhsachDataSet.danh_baDataTable) As Integer
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=|DataDirectory|danhsach.db")
                Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [danh ba]", connection)
                If (Me.ClearBeforeFill = True) Then
                    dataTable.Clear()
                End If
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
