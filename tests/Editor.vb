Imports System.Configuration
Imports System.Reflection
Imports Npgsql

' How a test works the editor: a dashboard stored as a user's would be, the editor opened on it
' by the start, its controls and ribbon buttons, and the message boxes it shows.
Friend Module Editor
    Function StoreDashboard(name As String, xml As String) As Long
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("eBook").ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand("INSERT INTO dashboards (name, xml_name, xml_content) VALUES (@name, @name || '.xml', @xml) RETURNING id", connection)
                command.Parameters.AddWithValue("name", name)
                command.Parameters.AddWithValue("xml", xml)
                Return CLng(command.ExecuteScalar())
            End Using
        End Using
    End Function

    Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Function RibbonButton(form As Form, caption As String) As ToolStripItem
        Return form.Controls.OfType(Of ToolStrip)().SelectMany(Function(strip) strip.Items.Cast(Of ToolStripItem)()).Single(Function(item) item.Text = caption)
    End Function

    ' Runs action, closing the message box that it shows (Mono's own form), and returns that box's
    ' caption and text, or Nothing when it shows none.
    Function MessageShown(action As Action) As String()
        Dim shown As String() = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.GetType().Name = "MessageBoxForm")
                    If box Is Nothing Then Return
                    shown = {box.Text, CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))}
                    box.Close()
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function
End Module
