' Stand-in for MdiTabControl (tabs that hold forms). TabPages.Add(form) shows the form inside a new,
' selected tab whose caption follows the form's Text. Selecting a tab raises its form's Activated.
' A double-click or a middle click on a tab closes its form, and the tab goes with the form.

Namespace MdiTabControl

    Public Class TabControl
        Inherits System.Windows.Forms.TabControl

        Private ReadOnly pages As Global.MdiTabControl.TabPageCollection

        Public Sub New()
            pages = New Global.MdiTabControl.TabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As Global.MdiTabControl.TabPageCollection
            Get
                Return pages
            End Get
        End Property

        Friend Sub Host(ByVal page As TabPage)
            MyBase.TabPages.Add(page)
            page.Form.Show()
            SelectedTab = page
            Activate(page)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Activate(TryCast(SelectedTab, TabPage))
        End Sub

        Private Shared Sub Activate(ByVal page As TabPage)
            If page Is Nothing OrElse page.Form.IsDisposed Then Exit Sub
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(page.Form, {EventArgs.Empty})
        End Sub

        Private Sub CloseTabAt(ByVal location As Point)
            For i As Integer = 0 To MyBase.TabPages.Count - 1
                If GetTabRect(i).Contains(location) Then
                    CType(MyBase.TabPages(i), TabPage).Form.Close()
                    Exit Sub
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            CloseTabAt(e.Location)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Middle Then CloseTabAt(e.Location)
        End Sub
    End Class

    Public Class TabPageCollection
        Private ReadOnly owner As TabControl

        Friend Sub New(ByVal control As TabControl)
            owner = control
        End Sub

        ''' <summary>Shows the form in a new tab and selects it.</summary>
        Public Function Add(ByVal form As Form) As TabPage
            Dim page As New TabPage(form)
            form.TopLevel = False
            form.FormBorderStyle = FormBorderStyle.None
            form.Dock = DockStyle.Fill
            page.Text = form.Text
            AddHandler form.TextChanged, Sub() page.Text = form.Text
            AddHandler form.FormClosed, Sub() page.Dispose()
            AddHandler form.Disposed, Sub() page.Dispose()
            page.Controls.Add(form)
            owner.Host(page)
            Return page
        End Function
    End Class

    ''' <summary>A tab holding a form. Only a tab that TabPages.Add made shows its form.</summary>
    Public Class TabPage
        Inherits System.Windows.Forms.TabPage

        Private ReadOnly hosted As Form

        Public Sub New(ByVal form As Form)
            hosted = form
        End Sub

        Public ReadOnly Property Form As Form
            Get
                Return hosted
            End Get
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Disposing the page disposes its form, whose Disposed comes back here.
            If Me.Disposing Then Exit Sub
            If disposing AndAlso Parent IsNot Nothing Then
                If Controls.Contains(hosted) Then Controls.Remove(hosted)
                Parent.Controls.Remove(Me)
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
