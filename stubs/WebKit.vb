' Stand-in for WebKit (WebKit.NET's WebKitBrowser): a plain stand-in, not the renderer. It loads
' and shows pages through the same page engine as the Gecko stand-in (StandIn.PageView), with no
' script engine.

Namespace WebKit

    Public Class WebKitBrowser
        Inherits StandIn.PageView

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler
        Public Event DocumentTitleChanged As EventHandler
        Public Event Navigating As WebBrowserNavigatingEventHandler
        Public Event NewWindowRequest As EventHandler(Of NewWindowRequestEventArgs)

        ''' <summary>Setting it goes to that address.</summary>
        Public Shadows Property Url As Uri
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As Uri)
                Navigate(value.ToString)
            End Set
        End Property

        Public Property TextSize As Single
            Get
                Return TextScale
            End Get
            Set(ByVal value As Single)
                TextScale = value
            End Set
        End Property

        Public ReadOnly Property SelectedText As String
            Get
                Return SelectionText
            End Get
        End Property

        ''' <summary>Loads the page again.</summary>
        Public Shadows Sub Refresh()
            ReloadPage()
        End Sub

        Protected Overrides Sub OnNavigatingTo(ByVal target As Uri)
            RaiseEvent Navigating(Me, New WebBrowserNavigatingEventArgs(target, ""))
        End Sub

        Protected Overrides Sub OnTitleChanged()
            RaiseEvent DocumentTitleChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnLoaded()
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Url))
        End Sub

        Protected Overrides Sub OnNewWindow(ByVal link As String)
            RaiseEvent NewWindowRequest(Me, New NewWindowRequestEventArgs(link))
        End Sub
    End Class

    Public Class NewWindowRequestEventArgs
        Inherits EventArgs
        Public ReadOnly Url As String

        Public Sub New(ByVal address As String)
            Url = address
        End Sub
    End Class
End Namespace
