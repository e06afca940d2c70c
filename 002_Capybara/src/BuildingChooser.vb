' Dialog form that returns OK or Cancel to its caller through DialogResult and opens with
' Building_cmb on its first item.
#Region "Imports"

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

#End Region 'Imports 

Public Class BuildingChooser

#Region "Declarations and Properties"


#End Region 'Declarations and Properties 

#Region "Public Methods"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets code that called ShowDialog read which button
        ' ended the dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub BuildingChooser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 requires Building_cmb to hold at least one item when the form loads.
        Building_cmb.SelectedIndex = 0
    End Sub
#End Region 'Public Methods 

End Class
