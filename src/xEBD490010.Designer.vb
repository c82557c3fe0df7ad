Imports LORVAVEX.MINETRA.WinForms.eBOOK.Library.Interface

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xEBD490010
    Inherits eBookGeneralRibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xEBD490010))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SaveBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.FindAndReplaceBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.TitleGroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.ContentRichEditControl = New DevExpress.XtraRichEdit.RichEditControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.GeneralSmallImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TitleGroupControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonImageOptions.Image = CType(resources.GetObject("RibbonControl.ApplicationButtonImageOptions.Image"), System.Drawing.Image)
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SaveBarButtonItem, Me.FindAndReplaceBarButtonItem})
        Me.RibbonControl.MaxItemId = 12
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        '
        '
        '
        Me.RibbonControl.SearchEditItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.RibbonControl.SearchEditItem.EditWidth = 150
        Me.RibbonControl.SearchEditItem.Id = -5000
        Me.RibbonControl.SearchEditItem.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl.Size = New System.Drawing.Size(1004, 130)
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.TitleGroupControl)
        Me.ClientPanel.Location = New System.Drawing.Point(0, 130)
        Me.ClientPanel.Size = New System.Drawing.Size(1004, 414)
        '
        'GeneralSmallImageCollection
        '
        Me.GeneralSmallImageCollection.ImageStream = CType(resources.GetObject("GeneralSmallImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.GeneralSmallImageCollection.Images.SetKeyName(0, "exit_24_hot.png")
        Me.GeneralSmallImageCollection.Images.SetKeyName(1, "user_32.png")
        Me.GeneralSmallImageCollection.Images.SetKeyName(2, "win_32_hot.png")
        Me.GeneralSmallImageCollection.Images.SetKeyName(3, "Help.png")
        Me.GeneralSmallImageCollection.Images.SetKeyName(4, "1412975925_Revert.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.SaveBarButtonItem)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.FindAndReplaceBarButtonItem)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "General"
        '
        'SaveBarButtonItem
        '
        Me.SaveBarButtonItem.Caption = "Guardar"
        Me.SaveBarButtonItem.Id = 10
        Me.SaveBarButtonItem.ImageOptions.Image = CType(resources.GetObject("SaveBarButtonItem.ImageOptions.Image"), System.Drawing.Image)
        Me.SaveBarButtonItem.ImageOptions.LargeImage = CType(resources.GetObject("SaveBarButtonItem.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SaveBarButtonItem.Name = "SaveBarButtonItem"
        ToolTipTitleItem1.Text = "Guardar"
        ToolTipItem1.Text = "Guarda los cambios del XML"
        ToolTipTitleItem2.Text = "Northwind Labs"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.SaveBarButtonItem.SuperTip = SuperToolTip1
        '
        'FindAndReplaceBarButtonItem
        '
        Me.FindAndReplaceBarButtonItem.Caption = "Buscar y Reemplazar"
        Me.FindAndReplaceBarButtonItem.Id = 11
        Me.FindAndReplaceBarButtonItem.ImageOptions.Image = CType(resources.GetObject("FindAndReplaceBarButtonItem.ImageOptions.Image"), System.Drawing.Image)
        Me.FindAndReplaceBarButtonItem.ImageOptions.LargeImage = CType(resources.GetObject("FindAndReplaceBarButtonItem.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.FindAndReplaceBarButtonItem.Name = "FindAndReplaceBarButtonItem"
        ToolTipTitleItem3.Text = "Buscar y Reemplazar"
        ToolTipItem2.Text = "Permite una abrir una ayuda para buscar y/o reemplazar contenido"
        ToolTipTitleItem4.Text = "Northwind Labs"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.FindAndReplaceBarButtonItem.SuperTip = SuperToolTip2
        '
        'TitleGroupControl
        '
        Me.TitleGroupControl.Controls.Add(Me.ContentRichEditControl)
        Me.TitleGroupControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleGroupControl.Location = New System.Drawing.Point(0, 0)
        Me.TitleGroupControl.Name = "TitleGroupControl"
        Me.TitleGroupControl.Size = New System.Drawing.Size(1004, 414)
        Me.TitleGroupControl.TabIndex = 0
        Me.TitleGroupControl.Text = "DashboardFile"
        '
        'ContentRichEditControl
        '
        Me.ContentRichEditControl.AcceptsTab = False
        Me.ContentRichEditControl.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.ContentRichEditControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ContentRichEditControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentRichEditControl.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.ContentRichEditControl.Location = New System.Drawing.Point(2, 20)
        Me.ContentRichEditControl.MenuManager = Me.RibbonControl
        Me.ContentRichEditControl.Name = "ContentRichEditControl"
        Me.ContentRichEditControl.Options.Annotations.Comments.Visibility = DevExpress.XtraRichEdit.RichEditCommentVisibility.[Hidden]
        Me.ContentRichEditControl.Options.Annotations.ShowAllAuthors = False
        Me.ContentRichEditControl.Options.Annotations.TrackChanges.ChangedLinesMarkupPosition = DevExpress.XtraRichEdit.ChangedLinesMarkupPosition.Right
        Me.ContentRichEditControl.Options.Annotations.TrackChanges.DisplayFormatting = DevExpress.XtraRichEdit.DisplayFormatting.Merge
        Me.ContentRichEditControl.Options.Behavior.Copy = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.CreateNew = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.Cut = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.DocumentPropertiesAutoUpdate = False
        Me.ContentRichEditControl.Options.Behavior.Drag = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.Drop = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.Encrypt = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.FontSource = DevExpress.XtraRichEdit.RichEditBaseValueSource.Document
        Me.ContentRichEditControl.Options.Behavior.Open = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.OvertypeAllowed = False
        Me.ContentRichEditControl.Options.Behavior.Paste = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.Behavior.Printing = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.Save = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.SaveAs = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.ShowPopupMenu = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.Behavior.Touch = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.Behavior.Zooming = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.Bookmarks.Visibility = DevExpress.XtraRichEdit.RichEditBookmarkVisibility.[Hidden]
        Me.ContentRichEditControl.Options.ClipboardFormats.AllowRtf = False
        Me.ContentRichEditControl.Options.DocumentCapabilities.Bookmarks = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.CharacterFormatting = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.CharacterStyle = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Comments = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.EndNotes = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Fields = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.FloatingObjects = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.FootNotes = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.HeadersFooters = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Hyperlinks = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.InlinePictures = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.InlineShapes = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Numbering.Simple = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.ParagraphBorders = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.ParagraphFormatting = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.ParagraphFrames = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.ParagraphStyle = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.ParagraphTabs = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Sections = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Tables = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.TableStyle = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.TabSymbol = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.TrackChanges = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentCapabilities.Undo = DevExpress.XtraRichEdit.DocumentCapability.Enabled
        Me.ContentRichEditControl.Options.DocumentSaveOptions.CurrentFormat = DevExpress.XtraRichEdit.DocumentFormat.PlainText
        Me.ContentRichEditControl.Options.DocumentSaveOptions.DefaultFormat = DevExpress.XtraRichEdit.DocumentFormat.PlainText
        Me.ContentRichEditControl.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.ContentRichEditControl.Options.Layout.SimpleView.AllowTablesToExtendIntoMargins = False
        Me.ContentRichEditControl.Options.SpellChecker.AutoDetectDocumentCulture = False
        Me.ContentRichEditControl.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.ContentRichEditControl.Size = New System.Drawing.Size(1000, 392)
        Me.ContentRichEditControl.TabIndex = 0
        Me.ContentRichEditControl.Views.DraftView.AdjustColorsToSkins = True
        Me.ContentRichEditControl.Views.DraftView.AllowDisplayLineNumbers = True
        Me.ContentRichEditControl.Views.PrintLayoutView.AdjustColorsToSkins = True
        Me.ContentRichEditControl.Views.SimpleView.AdjustColorsToSkins = True
        Me.ContentRichEditControl.Views.SimpleView.AllowDisplayLineNumbers = True
        Me.ContentRichEditControl.Views.SimpleView.WordWrap = False
        '
        'xEBD490010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1004, 575)
        Me.FechaCreacionFormulario = New Date(2022, 12, 19, 0, 0, 0, 0)
        Me.FechaModificacionFormulario = New Date(2022, 12, 19, 0, 0, 0, 0)
        Me.IconOptions.Icon = CType(resources.GetObject("xEBD490010.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "xEBD490010"
        Me.ProgramadorAutor = "Carlos Ruiz"
        Me.ProgramadorUltimaModificacion = "Carlos Ruiz"
        Me.Text = "xEBD490010"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.GeneralSmallImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TitleGroupControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FindAndReplaceBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TitleGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ContentRichEditControl As DevExpress.XtraRichEdit.RichEditControl
End Class
