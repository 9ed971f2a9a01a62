''' <summary>
''' On load, fills two typed datasets from their table adapters, then shows each table in its own
''' grid through a binding source.
''' </summary>
Public Class Form1

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.G1TableAdapter.Fill(Me.HsphatthaiDataSet.g1)
        Me.Danh_baTableAdapter.Fill(Me.DanhsachDataSet.danh_ba)
        ' Each grid binds to a binding source rather than to the table itself, so it follows that
        ' source's current row.
        Me.DataGridView1.DataSource = Me.DanhBaBindingSource
        Me.DataGridView2.DataSource = Me.G1BindingSource

    End Sub
End Class
