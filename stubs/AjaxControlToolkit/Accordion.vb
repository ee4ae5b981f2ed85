' Stand-in for the AjaxControlToolkit's Accordion, which can't be had here; written from the FAQ page's markup.
Imports System.Collections.Specialized
Imports System.Web.UI

''' <summary>
''' Shows every pane's header and one pane's content; a click on a header opens that pane and closes the others.
''' The open pane is kept in a hidden field of the form, so that it stays open after a postback.
''' </summary>
<ParseChildren(True), PersistChildren(False)>
Public Class Accordion
    Inherits Control
    Implements IPostBackDataHandler

    Private Const SelectScript As String =
        "function Accordion_Select(id, index) {" &
        " document.getElementById(id + '_SelectedIndex').value = index;" &
        " for (var i = 0, c; (c = document.getElementById(id + '_Content' + i)); i++) c.style.display = i == index ? '' : 'none'; }"

    <PersistenceMode(PersistenceMode.InnerProperty)>
    Public ReadOnly Property Panes As New List(Of AccordionPane)

    Public Property SelectedIndex As Integer

    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        For Each pane As AccordionPane In Panes
            Controls.Add(pane)
        Next
        MyBase.OnInit(e)
    End Sub

    Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Integer.TryParse(postCollection(postDataKey), SelectedIndex)
        Return False
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub

    Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
        Page.ClientScript.RegisterClientScriptBlock(GetType(Accordion), "Select", SelectScript, True)
        MyBase.OnPreRender(e)
    End Sub

    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
        writer.RenderBeginTag(HtmlTextWriterTag.Div)
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
        writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_SelectedIndex")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
        writer.RenderBeginTag(HtmlTextWriterTag.Input)
        writer.RenderEndTag()
        For i As Integer = 0 To Panes.Count - 1
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("Accordion_Select('{0}', {1})", ClientID, i))
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            Panes(i).HeaderContainer.RenderControl(writer)
            writer.RenderEndTag()
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_Content" & i)
            If i <> SelectedIndex Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            Panes(i).ContentContainer.RenderControl(writer)
            writer.RenderEndTag()
        Next
        writer.RenderEndTag()
    End Sub
End Class
