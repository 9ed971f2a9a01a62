'Typed DataSet of the hsphatthai database (table "g1"), with its TableAdapter.
'The database is the SQLite file hsphatthai.db beside the program.

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class hsphatthaiDataSet
    Inherits Global.System.Data.DataSet

    Private tableg1 As g1DataTable

    Public Sub New()
        MyBase.New()
        Me.tableg1 = New g1DataTable()
        MyBase.Tables.Add(Me.tableg1)
    End Sub

    Public ReadOnly Property g1() As g1DataTable
        Get
            Return Me.tableg1
        End Get
    End Property

    Partial Public Class g1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("g1")
            Me.Columns.Add("Ngày", GetType(Date))
            Me.Columns.Add("Vận tốc khí thải trung bình (m/s)", GetType(Double))
            Me.Columns.Add("Diện tích TD mặt cắt ngang thân ống khói tại vị trí đo (m2)", GetType(Double))
            Me.Columns.Add("Lưu lượng thể tích khí thải (m3/h)", GetType(Double))
            Me.Columns.Add("Công suất nhà máy (kg sản phẩm/h)", GetType(Double))
            Me.Columns.Add("Nồng độ CO2 trong khí thải ống khói (mg/m3)", GetType(Double))
            Me.Columns.Add("Hệ số phát thải khí CO2 (g CO2/kg sản phẩm)", GetType(Double))
        End Sub
    End Class
End Class

Namespace hsphatthaiDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class g1TableAdapter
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

        Public Overridable Function Fill(ByVal dataTable As hsphatthaiDataSet.g1DataTable) As Integer
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=|DataDirectory|hsphatthai.db")
                Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM g1", connection)
                If (Me.ClearBeforeFill = True) Then
                    dataTable.Clear()
                End If
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
