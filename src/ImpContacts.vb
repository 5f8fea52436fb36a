<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImpContacts

    ''' <summary>
    ''' The parent table GPT1257jwpsen is filled first, then the child tables of INPSmcd and vdbjk.
    ''' Both relations were added without constraints, so fill order is not enforced.
    ''' </summary>
    Private Sub ImpContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GPT1257jwpsenTableAdapter.Fill(Me.BVFngDataSet.GPT1257jwpsen)
        Me.DJTooP279LKTableAdapter.Fill(Me.BVFngDataSet.DJTooP279LK)
        Me.NOGDcgw_TableAdapter.Fill(Me.BVFngDataSet.NOGDcgw_)
        Me.GDggTableAdapter.Fill(Me.BVFngDataSet.GDgg)
        Me.OhfeiTableAdapter.Fill(Me.BVFngDataSet.Ohfei)
    End Sub

    ''' <summary>
    ''' Detaches the vdbjk list while the current parent row changes; PositionChanged binds it
    ''' again.
    ''' </summary>
    Private Sub GPT1257jwpsenBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles GPT1257jwpsenBindingSource.CurrentChanged
        Me.VdbjkBindingSource.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the chain: INPSmcd rows under the current GPT1257jwpsen row, then vdbjk rows under
    ''' the current INPSmcd row. The combo text is blanked when a level has no rows, so no stale
    ''' text remains.
    ''' </summary>
    Private Sub GPT1257jwpsenBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles GPT1257jwpsenBindingSource.PositionChanged
        Me.INPSmcdBindingSource.DataMember = "INPSmcd"
        Me.VdbjkBindingSource.DataMember = "vdbjk"
        Me.VdbjkBindingSource.DataSource = Me.INPSmcdBindingSource
        If Me.INPSmcdBindingSource.Count = 0 Then Me.ComboBox20.Text = ""
        If Me.VdbjkBindingSource.Count = 0 Then Me.ComboBox21.Text = ""
    End Sub
End Class
