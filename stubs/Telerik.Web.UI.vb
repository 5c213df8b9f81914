' Stand-in for Telerik.Web.UI, the commercial ASP.NET control library that no package registry serves.
' It holds only the members that the page and its control builders use, rendering plain HTML.
Imports System.Collections.Generic
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    ' A view of a multi-page: a panel that renders its children in a div with its client id.
    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadComboBoxItem
        Public Property Text As String
        Public Property Value As String
        Public Property Selected As Boolean

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    ' A drop-down list, rendered as a select with an option per item.
    Public Class RadComboBox
        Inherits WebControl

        Public ReadOnly Property Items As New RadComboBoxItemCollection()

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

End Namespace
