Imports System.Xml
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.BusinessLayer.InternalBooks
Imports Xunit

Public Class SaveAndCloseTests
    <Fact>
    Public Sub GuardarStoresWellFormedTextAndRejectsMalformedText()
        Dim id = StoreDashboard("Compras", "<Dashboard />")
        Using form = Program.OpenEditor(id)
            form.Show()
            Dim editor = Find(form, "ContentRichEditControl")
            editor.Text = "<Dashboard>" & vbLf & "      <Items />" & vbLf & "</Dashboard>"
            ' Clicking "Guardar" on well-formed text must show an information box naming the
            ' dashboard and its Id.
            Assert.Equal({"Información", $"XML del dashboard 'Compras' con ID {id} ha sido actualizado"}, MessageShown(AddressOf RibbonButton(form, "Guardar").PerformClick))
            Dim stored = New CLS_DashboardBAL().GetEntityObject(id)
            ' The stored row must then hold exactly the editor's text, with the name and file name
            ' left as they were.
            Assert.Equal({editor.Text, "Compras", "Compras.xml"}, {stored.XMLContent, stored.Name, stored.XMLName})

            For Each malformed In {"<Dashboard>", ""}
                editor.Text = malformed
                ' The expected message is whatever XmlDocument.LoadXml throws for the same text.
                ' "<Dashboard>" is unclosed and "" has no root, so the editor must report the
                ' parser's own message.
                Dim parseError = Assert.Throws(Of XmlException)(Sub() Call New XmlDocument().LoadXml(malformed)).Message
                Assert.Equal({"Error!", parseError}, MessageShown(AddressOf RibbonButton(form, "Guardar").PerformClick))
                ' A rejected save must leave the stored XML at the last good save.
                Assert.Equal(stored.XMLContent, New CLS_DashboardBAL().GetEntityObject(id).XMLContent)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTakesTheStoredXmlAndDropsUnsavedEdits()
        Using form = Program.OpenEditor(StoreDashboard("Cierre", "<Dashboard />"))
            form.Show()
            Find(form, "ContentRichEditControl").Text = "<Dashboard><Saved /></Dashboard>"
            MessageShown(AddressOf RibbonButton(form, "Guardar").PerformClick)
            Find(form, "ContentRichEditControl").Text = "<Dashboard><Unsaved /></Dashboard>"
            form.Close()
            ' After closing, DashboardInfo must hold the last saved XML, not the unsaved edit left
            ' in the editor.
            Assert.Equal("<Dashboard><Saved /></Dashboard>", form.DashboardInfo.XMLContent)
        End Using
        Using form = Program.OpenEditor(StoreDashboard("Roto", "<Dashboard>"))
            Dim opened = form.DashboardInfo
            ' The stored XML is malformed, so showing the form raises a message box, which
            ' MessageShown closes. After closing, DashboardInfo must still be the very object the
            ' form was opened with.
            MessageShown(AddressOf form.Show)
            form.Close()
            Assert.Same(opened, form.DashboardInfo)
        End Using
    End Sub
End Class
