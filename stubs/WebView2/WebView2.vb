' Stand-in for the Microsoft.Web.WebView2 browser control, used where Edge's WebView2 runtime
' (a renderer) and the network can't be had. It holds only the members the program uses: setting
' Source, or Reload, raises NavigationStarting and then NavigationCompleted for that address, and
' the control paints the address it shows. It loads no page.
Namespace Microsoft.Web.WebView2.Core
    Public Class CoreWebView2
        Private ReadOnly controllo As WinForms.WebView2

        Friend Sub New(controllo As WinForms.WebView2)
            Me.controllo = controllo
        End Sub

        Public Sub Reload()
            controllo.Naviga(controllo.Source)
        End Sub
    End Class

    Public Class CoreWebView2NavigationStartingEventArgs
        Inherits EventArgs
    End Class

    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
    End Class
End Namespace

Namespace Microsoft.Web.WebView2.WinForms
    Public Class CoreWebView2CreationProperties
    End Class

    Public Class WebView2
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private indirizzo As Uri

        Public Event NavigationStarting As EventHandler(Of Core.CoreWebView2NavigationStartingEventArgs)
        Public Event NavigationCompleted As EventHandler(Of Core.CoreWebView2NavigationCompletedEventArgs)

        Public Sub New()
            ' CoreWebView2 exists from construction in this stub, unlike WebView2, where it is
            ' Nothing until initialization completes.
            CoreWebView2 = New Core.CoreWebView2(Me)
        End Sub

        Public ReadOnly Property CoreWebView2 As Core.CoreWebView2
        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As CoreWebView2CreationProperties
        Public Property DefaultBackgroundColor As Color = Color.White
        Public Property ZoomFactor As Double = 1.0R

        Public Property Source As Uri
            Get
                Return indirizzo
            End Get
            Set(value As Uri)
                Naviga(value)
            End Set
        End Property

        ''' <summary>
        ''' Both events are raised synchronously with empty args, unlike WebView2, which raises them
        ''' asynchronously with the Uri and other details.
        ''' </summary>
        Friend Sub Naviga(value As Uri)
            RaiseEvent NavigationStarting(Me, New Core.CoreWebView2NavigationStartingEventArgs())
            indirizzo = value
            Invalidate()
            RaiseEvent NavigationCompleted(Me, New Core.CoreWebView2NavigationCompletedEventArgs())
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(DefaultBackgroundColor)
            If indirizzo IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, indirizzo.ToString(), Font, New Point(10, 10), Color.Black)
            End If
            MyBase.OnPaint(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
