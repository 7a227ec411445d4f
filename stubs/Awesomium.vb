' Stand-in for Awesomium, a Chromium-based web renderer that is not rebuilt here. The WebControl keeps
' the address it is given, reports it through AddressChanged and paints it; no page is fetched or rendered.

Namespace Awesomium.Core

    Public Class UrlEventArgs
        Inherits EventArgs

        Public ReadOnly Property Url As Uri

        Public Sub New(ByVal url As Uri)
            Me.Url = url
        End Sub
    End Class

End Namespace

Namespace Awesomium.Windows.Forms

    Public Class WebControl
        Inherits Control

        Private address As Uri

        Public Event AddressChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs)

        ''' <summary>
        ''' The address of the page this control shows. Setting it raises AddressChanged.
        ''' </summary>
        Public Property Source As Uri
            Get
                Return address
            End Get
            Set(ByVal value As Uri)
                address = value
                Invalidate()
                RaiseEvent AddressChanged(Me, New Awesomium.Core.UrlEventArgs(value))
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If address IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, address.ToString, Font, ClientRectangle, ForeColor)
            End If
        End Sub
    End Class

End Namespace
