Imports Xunit

Public Class SearchTests
    <Fact>
    Public Sub BuscarYReemplazarOpensTheSearchFormOnTheEditor()
        Using form = Program.OpenEditor(StoreDashboard("Buscar", "<Dashboard />"))
            form.Show()
            ' Exactly one SearchForm must be owned by the editor form, because ShowSearchForm
            ' shows it with FindForm() as its owner.
            RibbonButton(form, "Buscar y Reemplazar").PerformClick()
            Assert.IsType(Of DevExpress.XtraRichEdit.SearchForm)(Assert.Single(form.OwnedForms))
        End Using
    End Sub
End Class
