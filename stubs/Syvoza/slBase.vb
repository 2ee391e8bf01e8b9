' Stand-in for the host framework's base layer (Syvoza.slBase): dialogs, menu entries, message box,
' captions, store selection, dialog options and the civility list.
Imports System.IO
Imports Syvoza.slTools

Namespace Syvoza.slBase

    ''' <summary>A menu entry a module adds: the host calls the Shared method MethodName of the class that added it.</summary>
    Public Class cMenuDest
        Public ReadOnly Property TabName As String
        Public ReadOnly Property GroupName As String
        ''' <summary>A caption, or a command name that clsLanguage turns into one.</summary>
        Public ReadOnly Property Command As String
        Public ReadOnly Property MethodName As String
        Public ReadOnly Property Image As Image
        Public ReadOnly Property ToolTip As String

        Public Sub New(ByVal tabName As String, ByVal groupName As String, ByVal command As String, ByVal methodName As String, ByVal image As Image, ByVal toolTip As String)
            Me.TabName = tabName
            Me.GroupName = groupName
            Me.Command = command
            Me.MethodName = methodName
            Me.Image = image
            Me.ToolTip = toolTip
        End Sub
    End Class

    ''' <summary>The host's captions for the command, tab and group names that modules use.</summary>
    Public Class clsLanguage
        Private Shared ReadOnly texts As New Dictionary(Of String, String) From {
            {"rbTabFidel", "Fidélité"}, {"rbTabTools", "Outils"}, {"rbGrpFidelRecherche", "Recherche"}, {"cmd_FidelRechExt", "Recherche étendue"}}

        Public Shared Function GetText(ByVal name As String) As String
            Dim text As String = Nothing
            Return If(texts.TryGetValue(name, text), text, name)
        End Function
    End Class

    Public Class frmBaseDlg
        Inherits Form

        Public Sub New()
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
        End Sub

        Public Sub SetIcon(ByVal image As Image)
            Icon = Icon.FromHandle(New Bitmap(image).GetHicon())
        End Sub

        ''' <summary>Mono's font is taller than the designer's, and a label too short for its text shows nothing.</summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            FitLabels(Me)
        End Sub

        Private Shared Sub FitLabels(ByVal parent As Control)
            For Each c As Control In parent.Controls
                If TypeOf c Is Label Then c.Height = Math.Max(c.Height, DirectCast(c, Label).PreferredHeight)
                FitLabels(c)
            Next
        End Sub
    End Class

    Public Enum SyvozaMessageBoxButtons
        OK
    End Enum

    ''' <summary>The host's message box.</summary>
    Public Class SyvozaMessage
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As SyvozaMessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Using f As New Form With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .ClientSize = New Size(360, 100),
                                      .StartPosition = FormStartPosition.CenterParent, .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(142, 68)}
                f.Controls.Add(New Label With {.Name = "lblText", .Text = text, .Location = New Point(10, 10), .Size = New Size(340, 50)})
                f.Controls.Add(ok)
                f.AcceptButton = ok
                Return f.ShowDialog(Form.ActiveForm)
            End Using
        End Function
    End Class

    ''' <summary>The stores the user has selected in the host.</summary>
    Public Class cMagSelector
        Public Property Title As String = "Tous les magasins"
    End Class

    ''' <summary>Options of each dialog, kept in a text file (setting EXTGARCON_OPTIONS) as lines "form.key=value".</summary>
    Public Class cDialogOptMgr
        Private ReadOnly Property FileName As String
            Get
                Return If(Environment.GetEnvironmentVariable("EXTGARCON_OPTIONS"),
                          Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "extGarcon-host", "dialogoptions.txt"))
            End Get
        End Property

        Private Function Load() As Dictionary(Of String, String)
            Dim options As New Dictionary(Of String, String)
            If File.Exists(FileName) Then
                For Each line In File.ReadAllLines(FileName)
                    Dim i = line.IndexOf("="c)
                    If i > 0 Then options(line.Substring(0, i)) = line.Substring(i + 1)
                Next
            End If
            Return options
        End Function

        Public Sub SetOption(ByVal dlg As Form, ByVal name As String, ByVal value As String)
            Dim options = Load()
            options(dlg.Name & "." & name) = value
            Directory.CreateDirectory(Path.GetDirectoryName(FileName))
            File.WriteAllLines(FileName, options.Select(Function(o) o.Key & "=" & o.Value))
        End Sub

        Public Function GetOption(ByVal dlg As Form, ByVal name As String, ByVal defaultValue As String) As String
            Dim value As String = Nothing
            Return If(Load().TryGetValue(dlg.Name & "." & name, value), value, defaultValue)
        End Function
    End Class

    Public Module extDefs
        Public gMagSelector As New cMagSelector
        Public gDialogOptMgr As New cDialogOptMgr
    End Module

    Public Module Utils
        ''' <summary>The civilities of a card; 0 is none.</summary>
        Public listIntitules As cListItem() = {New cListItem("", 0), New cListItem("M.", 1), New cListItem("Mme", 2), New cListItem("Mlle", 3)}

        Public Function GetIntitule(ByVal id As Integer) As String
            Return listIntitules.Where(Function(i) i.ID = id).Select(Function(i) i.Value).DefaultIfEmpty("").First()
        End Function
    End Module

End Namespace
