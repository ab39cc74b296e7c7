' Stand-in for Telerik.Web.UI, which no registry serves: a plain page view and a plain
' combo box rendered as a <select>, with only the members that the page calls.
Namespace Telerik.Web.UI

    ''' <summary>A view: renders its children inside a div with its id.</summary>
    Public Class RadPageView
        Inherits Panel
    End Class

    ''' <summary>A drop-down list: a select named by its UniqueID, one option per item, the posted one selected.</summary>
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New List(Of RadComboBoxItem)

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item In Items
                writer.WriteBeginTag("option")
                writer.WriteAttribute("value", item.Value, True)
                If item.Selected Then writer.WriteAttribute("selected", "selected")
                writer.Write(HtmlTextWriter.TagRightChar)
                writer.WriteEncodedText(item.Text)
                writer.WriteEndTag("option")
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            For Each item In Items
                item.Selected = item.Value = postCollection(postDataKey)
            Next
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    ''' <summary>One entry of a RadComboBox.</summary>
    Public Class RadComboBoxItem
        Public Property Text As String
        Public Property Value As String
        Public Property Selected As Boolean
    End Class

End Namespace
