' Stand-in for the DevExpress WinForms controls, which no package registry here serves.
' A plain stand-in, not the suite: only the types and members that xEBD490010's designer file
' and its base form use. RibbonForm is a Form whose IconOptions.Icon sets its icon; RibbonControl
' shows its pages' groups' item links as buttons, and a click raises that item's ItemClick;
' GroupControl shows its Text as a caption around its child; RichEditControl is a multi-line
' text box whose ShowSearchForm opens SearchForm. What the designer only sets (options, views,
' tooltips, the search item) are plain fields.
Imports System.ComponentModel

Namespace Utils
    Public Enum DefaultBoolean
        [True]
    End Enum

    Public Class SuperToolTip
        Public ReadOnly Items As New List(Of Object)
    End Class

    Public Class ToolTipItem
        Public Text As String
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
    End Class

    Public Class ImageCollectionStreamer
    End Class

    ''' <summary>
    ''' ImageStream is stored but never read, and BeginInit and EndInit do nothing, so no images are
    ''' loaded. DevExpress fills the collection from its streamer.
    ''' </summary>
    Public Class ImageCollection
        Implements ISupportInitialize
        Public ImageStream As ImageCollectionStreamer
        Public ReadOnly Images As New ImageKeys

        Public Class ImageKeys
            Public ReadOnly Names As New Dictionary(Of Integer, String)

            Public Sub SetKeyName(index As Integer, name As String)
                Names(index) = name
            End Sub
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace XtraBars
    Public Enum BarItemLinkAlignment
        Left
    End Enum

    ''' <summary>
    ''' This stub carries no data. The DevExpress ItemClickEventArgs exposes the clicked Item and
    ''' Link.
    ''' </summary>
    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class BarItemImageOptions
        Public Image As Image
        Public LargeImage As Image
        Public AllowGlyphSkinning As Utils.DefaultBoolean
    End Class

    ''' <summary>
    ''' In this stub a BarItem is a ToolStripButton, so it is drawn as a button showing Caption.
    ''' ImageOptions is never applied, so no image appears, unlike in DevExpress.
    ''' </summary>
    Public Class BarItem
        Inherits ToolStripButton
        Public Id As Integer
        Public ReadOnly ImageOptions As New BarItemImageOptions
        Public SuperTip As Utils.SuperToolTip

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' Unlike in DevExpress, this BarEditItem is not a BarItem. It can never appear in ItemLinks,
    ''' so the ribbon never shows the search item.
    ''' </summary>
    Public Class BarEditItem
        Public Alignment As BarItemLinkAlignment
        Public EditWidth As Integer
        Public Id As Integer
        Public ReadOnly ImageOptions As New BarItemImageOptions
    End Class
End Namespace

Namespace XtraBars.Ribbon
    Public Class RibbonPageGroup
        Public Name As String
        Public Text As String
        Public ReadOnly ItemLinks As New List(Of BarItem)
    End Class

    Public Class RibbonPage
        Public Name As String
        Public Text As String
        Public ReadOnly Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ShowCustomizeItem As Boolean
    End Class

    Public Class RibbonControl
        Inherits ToolStrip
        Implements ISupportInitialize
        Public ReadOnly ApplicationButtonImageOptions As New BarItemImageOptions
        Public ReadOnly ExpandCollapseItem As New BarButtonItem
        Public ReadOnly SearchEditItem As New BarEditItem
        Public ReadOnly Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Pages As New List(Of RibbonPage)
        ''' <summary>
        ''' Adding to Items shows nothing here. Only the group ItemLinks copied by EndInit reach the
        ''' ToolStrip's own items.
        ''' </summary>
        Public Shadows ReadOnly Items As New List(Of BarItem)
        Public MaxItemId As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The designer fills the pages before EndInit: their item links become the buttons.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each page In Pages
                For Each group In page.Groups
                    MyBase.Items.AddRange(group.ItemLinks.ToArray())
                Next
            Next
        End Sub
    End Class

    Public Class FormIconOptions
        Private ReadOnly Owner As Form

        Public Sub New(owner As Form)
            Me.Owner = owner
        End Sub

        Public Property Icon As Icon
            Get
                Return Owner.Icon
            End Get
            Set(value As Icon)
                Owner.Icon = value
            End Set
        End Property
    End Class

    Public Class RibbonForm
        Inherits Form
        Public ReadOnly IconOptions As New FormIconOptions(Me)

        ' Mono docks the children of an auto-sized form at its first size only, so the form keeps its size.
        Public Overrides Property AutoSize As Boolean
            Get
                Return False
            End Get
            Set(value As Boolean)
            End Set
        End Property
    End Class
End Namespace

Namespace XtraEditors
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace XtraEditors.Controls
    Public Enum BorderStyles
        NoBorder
    End Enum
End Namespace

Namespace XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace XtraRichEdit
    Public Enum RichEditViewType
        Simple
    End Enum

    Public Enum DocumentLayoutUnit
        Pixel
    End Enum

    Public Enum RichEditCommentVisibility
        Hidden
    End Enum

    Public Enum ChangedLinesMarkupPosition
        Right
    End Enum

    Public Enum DisplayFormatting
        Merge
    End Enum

    Public Enum DocumentCapability
        Disabled
        Enabled
    End Enum

    Public Enum RichEditBaseValueSource
        Document
    End Enum

    Public Enum RichEditBookmarkVisibility
        Hidden
    End Enum

    Public Enum DocumentFormat
        PlainText
    End Enum

    Public Enum RichEditRulerVisibility
        Hidden
    End Enum

    Public Class CommentOptions
        Public Visibility As RichEditCommentVisibility
    End Class

    Public Class TrackChangesOptions
        Public ChangedLinesMarkupPosition As ChangedLinesMarkupPosition
        Public DisplayFormatting As DisplayFormatting
    End Class

    Public Class AnnotationOptions
        Public ReadOnly Comments As New CommentOptions
        Public ShowAllAuthors As Boolean
        Public ReadOnly TrackChanges As New TrackChangesOptions
    End Class

    Public Class BehaviorOptions
        Public Copy, CreateNew, Cut, Drag, Drop, Encrypt, Open, Paste, Printing, Save, SaveAs, ShowPopupMenu, Touch, Zooming As DocumentCapability
        Public DocumentPropertiesAutoUpdate, OvertypeAllowed As Boolean
        Public FontSource As RichEditBaseValueSource
    End Class

    Public Class BookmarkOptions
        Public Visibility As RichEditBookmarkVisibility
    End Class

    Public Class ClipboardFormatOptions
        Public AllowRtf As Boolean
    End Class

    Public Class NumberingOptions
        Public Simple As DocumentCapability
    End Class

    Public Class DocumentCapabilitiesOptions
        Public Bookmarks, CharacterFormatting, CharacterStyle, Comments, EndNotes, Fields, FloatingObjects, FootNotes, HeadersFooters, Hyperlinks, InlinePictures, InlineShapes As DocumentCapability
        Public ParagraphBorders, ParagraphFormatting, ParagraphFrames, ParagraphStyle, ParagraphTabs, Sections, Tables, TableStyle, TabSymbol, TrackChanges, Undo As DocumentCapability
        Public ReadOnly Numbering As New NumberingOptions
    End Class

    Public Class DocumentSaveOptions
        Public CurrentFormat, DefaultFormat As DocumentFormat
    End Class

    Public Class RulerOptions
        Public Visibility As RichEditRulerVisibility
    End Class

    Public Class SimpleViewLayoutOptions
        Public AllowTablesToExtendIntoMargins As Boolean
    End Class

    Public Class LayoutOptions
        Public ReadOnly SimpleView As New SimpleViewLayoutOptions
    End Class

    Public Class SpellCheckerOptions
        Public AutoDetectDocumentCulture As Boolean
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Annotations As New AnnotationOptions
        Public ReadOnly Behavior As New BehaviorOptions
        Public ReadOnly Bookmarks As New BookmarkOptions
        Public ReadOnly ClipboardFormats As New ClipboardFormatOptions
        Public ReadOnly DocumentCapabilities As New DocumentCapabilitiesOptions
        Public ReadOnly DocumentSaveOptions As New DocumentSaveOptions
        Public ReadOnly HorizontalRuler As New RulerOptions
        Public ReadOnly Layout As New LayoutOptions
        Public ReadOnly SpellChecker As New SpellCheckerOptions
        Public ReadOnly VerticalRuler As New RulerOptions
    End Class

    Public Class RichEditView
        Public AdjustColorsToSkins, AllowDisplayLineNumbers, WordWrap As Boolean
    End Class

    Public Class RichEditViews
        Public ReadOnly DraftView As New RichEditView
        Public ReadOnly PrintLayoutView As New RichEditView
        Public ReadOnly SimpleView As New RichEditView
    End Class

    ''' <summary>
    ''' Views, Options, LayoutUnit and the shadowed BorderStyle are plain fields the TextBox never
    ''' reads. Setting NoBorder or disabling Copy changes nothing here, unlike in the DevExpress
    ''' editor.
    ''' </summary>
    Public Class RichEditControl
        Inherits TextBox
        Public ActiveViewType As RichEditViewType
        Public Shadows BorderStyle As XtraEditors.Controls.BorderStyles
        Public LayoutUnit As DocumentLayoutUnit
        Public MenuManager As Object
        Public ReadOnly Options As New RichEditControlOptions
        Public ReadOnly Views As New RichEditViews

        Public Sub New()
            Multiline = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
            WordWrap = False
            HideSelection = False
        End Sub

        ' A text box selects all of its text when it takes the focus; an editor keeps its caret.
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Dim start = SelectionStart, length = SelectionLength
            MyBase.OnGotFocus(e)
            [Select](start, length)
        End Sub

        Public Sub ShowSearchForm()
            Call New SearchForm(Me).Show(FindForm())
        End Sub
    End Class
End Namespace
