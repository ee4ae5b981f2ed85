' Stand-in for the AjaxControlToolkit's AccordionPane, which can't be had here; written from the FAQ page's markup.
Imports System.Web.UI

''' <summary>
''' One pane of an Accordion: the markup's Header and Content templates, instantiated into the control tree.
''' </summary>
<ParseChildren(True), PersistChildren(False)>
Public Class AccordionPane
    Inherits Control

    <PersistenceMode(PersistenceMode.InnerProperty), TemplateInstance(TemplateInstance.Single)>
    Public Property Header As ITemplate

    <PersistenceMode(PersistenceMode.InnerProperty), TemplateInstance(TemplateInstance.Single)>
    Public Property Content As ITemplate

    Friend ReadOnly HeaderContainer As New Control()
    Friend ReadOnly ContentContainer As New Control()

    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        If Header IsNot Nothing Then Header.InstantiateIn(HeaderContainer)
        If Content IsNot Nothing Then Content.InstantiateIn(ContentContainer)
        Controls.Add(HeaderContainer)
        Controls.Add(ContentContainer)
        MyBase.OnInit(e)
    End Sub
End Class
