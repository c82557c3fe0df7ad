' The eBOOK program's base ribbon form: the ribbon along the top, ClientPanel for the form's own
' controls, and a status line that shows FormNameBarStaticItem's caption.
Imports DevExpress.XtraBars

Namespace [Interface]
    Public Class eBookGeneralRibbonForm
        Inherits Ribbon.RibbonForm
        Protected RibbonControl As New Ribbon.RibbonControl
        Protected ClientPanel As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill}
        Protected FormNameBarStaticItem As New BarStaticItem
        Protected GeneralSmallImageCollection As New DevExpress.Utils.ImageCollection
        Protected RepositoryItemProgressBar1 As New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Public Property FechaCreacionFormulario As Date
        Public Property FechaModificacionFormulario As Date
        Public Property ProgramadorAutor As String
        Public Property ProgramadorUltimaModificacion As String

        Public Sub New()
            Dim statusBar As New StatusStrip
            statusBar.Items.Add(FormNameBarStaticItem)
            Controls.AddRange({ClientPanel, RibbonControl, statusBar})
        End Sub
    End Class
End Namespace
