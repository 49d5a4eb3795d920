''' <summary>
''' Shows the properties of obj in a property grid.
''' </summary>
Public Class frmProperties
    Public obj As Object

    Private Sub frmProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = obj
    End Sub
End Class
