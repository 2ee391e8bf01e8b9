' The start program: plays the host program. It loads extGarcon.dll by reflection, calls InitModule and
' AddMenuItems of the screens the module extends, shows one button per menu entry (calling the named Shared
' method of the class that added it) and opens client cards.
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Syvoza.slBase

Public Class MenuEntry
    Public ReadOnly Property Owner As Type
    Public ReadOnly Property Dest As cMenuDest

    Public Sub New(ByVal owner As Type, ByVal dest As cMenuDest)
        Me.Owner = owner
        Me.Dest = dest
    End Sub

    ''' <summary>Calls the Shared method the entry names on the class that added it.</summary>
    Public Sub Run()
        Owner.GetMethod(Dest.MethodName, BindingFlags.Public Or BindingFlags.Static).Invoke(Nothing, Nothing)
    End Sub
End Class

Public Class ModuleLoader
    ''' <summary>The host's screens that a module may extend, in the order the host builds them.</summary>
    Public Shared ReadOnly Screens As String() = {"frmCaisse2", "frmDetail"}

    ''' <summary>Loads a module: InitModule then AddMenuItems of each screen class it has.</summary>
    Public Shared Function LoadModule(ByVal path As String) As List(Of MenuEntry)
        Dim asm = Assembly.LoadFrom(path)
        Dim entries As New List(Of MenuEntry)
        For Each screen In Screens
            Dim t = asm.GetTypes().FirstOrDefault(Function(x) x.Name = screen)
            If t Is Nothing Then Continue For
            t.GetMethod("InitModule").Invoke(Nothing, Nothing)
            Dim args As Object() = {New ArrayList}
            t.GetMethod("AddMenuItems").Invoke(Nothing, args)
            entries.AddRange(DirectCast(args(0), ArrayList).Cast(Of cMenuDest).Select(Function(d) New MenuEntry(t, d)))
        Next
        Return entries
    End Function
End Class

Public Class frmHost
    Inherits Form

    Private ReadOnly txtCard As New TextBox With {.Name = "txtCard", .Text = "1001", .Width = 80}

    Public Sub New(ByVal entries As List(Of MenuEntry))
        Text = "Hôte - module extGarcon"
        ClientSize = New Size(520, 260)
        Dim tips As New ToolTip
        Dim menus As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        For Each entry In entries
            Dim d = entry.Dest
            Dim bt As New Button With {.Text = clsLanguage.GetText(d.Command), .Image = d.Image, .ImageAlign = ContentAlignment.MiddleLeft,
                                       .TextImageRelation = TextImageRelation.ImageBeforeText, .Size = New Size(220, 40)}
            tips.SetToolTip(bt, d.ToolTip)
            AddHandler bt.Click, Sub() Run(AddressOf entry.Run)
            menus.Controls.Add(New Label With {.Text = entry.Owner.Name & " : " & clsLanguage.GetText(d.TabName) & " / " & clsLanguage.GetText(d.GroupName), .AutoSize = True})
            menus.Controls.Add(bt)
        Next
        Dim card As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36}
        Dim btClient As New Button With {.Text = "Fiche client", .Width = 100}
        AddHandler btClient.Click, Sub() Run(Sub()
                                                 Using f As New Syvoza.slFidele.frmClient(CInt(txtCard.Text))
                                                     f.ShowDialog(Me)
                                                 End Using
                                             End Sub)
        card.Controls.AddRange(New Control() {New Label With {.Text = "N° de carte", .AutoSize = True, .Margin = New Padding(3, 8, 3, 0)}, txtCard, btClient})
        Controls.AddRange(New Control() {menus, card})
    End Sub

    Private Sub Run(ByVal action As Action)
        Try
            action()
        Catch ex As Exception
            Dim inner = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
            MessageBox.Show(Me, inner.Message, "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

Public Module Program
    Public Sub Main(ByVal args As String())
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
        Application.EnableVisualStyles()
        Dim path = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "extGarcon.dll"))
        Application.Run(New frmHost(ModuleLoader.LoadModule(path)))
    End Sub
End Module
