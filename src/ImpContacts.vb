<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImpContacts

    Private Sub ImpContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GPT1257jwpsenTableAdapter.Fill(Me.BVFngDataSet.GPT1257jwpsen)
        Me.DJTooP279LKTableAdapter.Fill(Me.BVFngDataSet.DJTooP279LK)
        Me.NOGDcgw_TableAdapter.Fill(Me.BVFngDataSet.NOGDcgw_)
        Me.GDggTableAdapter.Fill(Me.BVFngDataSet.GDgg)
        Me.OhfeiTableAdapter.Fill(Me.BVFngDataSet.Ohfei)
        If Me.GPT1257jwpsenBindingSource.Count > 0 Then Me.INPSmcdBindingSource.DataMember = "INPSmcd"
        If Me.INPSmcdBindingSource.Count > 0 Then Me.VdbjkBindingSource.DataMember = "vdbjk"
        If Me.INPSmcdBindingSource.Count = 0 Then Me.ComboBox20.Text = ""
        If Me.VdbjkBindingSource.Count = 0 Then Me.ComboBox21.Text = ""
    End Sub
End Class
