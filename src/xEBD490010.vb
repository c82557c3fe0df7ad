' Shows a dashboard's XML indented in a rich edit control, lets the user search it, and saves the
' edited text back through the business layer only when it parses. DashboardInfo must be set
' before the form loads. IsValidXML stores the parse error in MsgXML, which the save handler then
' shows. On closing, the stored record is reloaded and replaces DashboardInfo when its XML parses.
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.BusinessLayer.InternalBooks
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects.InternalBooks
Imports LORVAVEX.MINETRA.WinForms.eBOOK.Library.Methods
Imports System.Xml

Public Class xEBD490010

#Region "Declaraciones"
    ''' <summary>
    ''' Holds the parser message from the last failed IsValidXML call; it is read only right after
    ''' that call returns False.
    ''' </summary>
    Private MsgXML As String
    Public Property DashboardInfo As CLS_DashboardInfo
#End Region

#Region "Inicializador e Inicializaciones"
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        FormNameBarStaticItem.Caption = "xEBD490010"
    End Sub

#End Region

#Region "Métodos"
    ''' <summary>
    ''' Parses and re-serializes with six-space indentation, so "&lt;a&gt;&lt;b/&gt;&lt;/a&gt;" puts
    ''' b on its own line indented six spaces; unparsable input throws from LoadXml.
    ''' </summary>
    Public Function PrettyXML(ByVal stringXML As String) As String
        Dim strWriter As New IO.StringWriter
        Dim xmlWriter As New XmlTextWriter(strWriter)
        xmlWriter.Formatting = Formatting.Indented
        xmlWriter.Indentation = 6

        Dim doc As New XmlDocument
        doc.LoadXml(stringXML)
        doc.Save(xmlWriter)

        Return strWriter.ToString
    End Function

    ''' <summary>
    ''' Returns False instead of throwing, leaving the reason in MsgXML for the caller.
    ''' </summary>
    Public Function IsValidXML(ByVal stringXML As String) As Boolean
        Try
            Dim doc As New XmlDocument
            doc.LoadXml(stringXML)
            Return True
        Catch ex As Exception
            MsgXML = ex.Message
            Return False
        End Try
    End Function
#End Region

#Region "Eventos"
    Private Sub xEBD490010_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure here, such as a Nothing DashboardInfo or unparsable XML, is shown in a
        ' message box and the form still opens.
        Try
            Me.Text = DashboardInfo.Name
            Me.TitleGroupControl.Text = DashboardInfo.XMLName
            Me.ContentRichEditControl.Text = PrettyXML(DashboardInfo.XMLContent)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub FindAndReplaceBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles FindAndReplaceBarButtonItem.ItemClick
        ContentRichEditControl.ShowSearchForm()
    End Sub
    Private Sub SaveBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SaveBarButtonItem.ItemClick
        If IsValidXML(ContentRichEditControl.Text) Then
            ' Saves the edited text under the original Id, Name and XMLName; the returned Id is
            ' used only in the confirmation message.
            Dim IdDashboard As Long = New CLS_DashboardBAL().Save(New CLS_DashboardInfo With {.Id = Me.DashboardInfo.Id, .XMLContent = ContentRichEditControl.Text, .Name = Me.DashboardInfo.Name, .XMLName = Me.DashboardInfo.XMLName}, Nothing)
            MessageBox.Show(String.Format("XML del dashboard '{0}' con ID {1} ha sido actualizado", Me.DashboardInfo.Name, IdDashboard), "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(MsgXML, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Private Sub xEBD490010_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim StoredDashboardInfo As CLS_DashboardInfo = New CLS_DashboardBAL().GetEntityObject(Me.DashboardInfo.Id)
        ' The stored copy replaces DashboardInfo only when its XML parses; closing is never
        ' cancelled.
        If IsValidXML(StoredDashboardInfo.XMLContent) Then
            Me.DashboardInfo = StoredDashboardInfo
        End If
    End Sub
#End Region

End Class
