' Stand-in for Softgroup NetButton (not served by any registry here): only the members this program's designer code and qoran_form use.

Namespace Softgroup.NetButton

    ' A plain button; the colours and corner radius are kept but not drawn.
    Public Class NetButton
        Inherits Button

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ColorTop As Color = Color.Empty
        Public Property ColorBottom As Color = Color.Empty
        Public Property CornerRadius As Integer

        Public Property TextButton As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property TextButtonAlign As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
    End Class

    ' Licence details the program sets at start-up. Nothing reads or checks them.
    Public NotInheritable Class License
        Public Shared Property LicenseKey As String
        Public Shared Property LicenseName As String
        Public Shared Property LicenseUser As String
    End Class

End Namespace
