' Stand-in for the host framework's loyalty cards (Syvoza.slFidele): the client card with its button for
' the extended profile, the card dialog, the card print queue.
Imports Syvoza.slCommun
Imports Syvoza.slTools

Namespace Syvoza.slFidele

    Public Module defs
        ''' <summary>Called with the client card's button as sender when the user asks for the card's extended profile.</summary>
        Public FidelDetailCallback As EventHandler
    End Module

    Public Module utils
        ''' <summary>Queues a card for card printing.</summary>
        Public Sub AddFidelPrint(ByVal idCarte As Integer, ByVal opt As EtiqPrintOpt)
            SqlUtils.ExecNonQuery("INSERT INTO FidelPrint (idCarteFidel, opt) VALUES (@id, @opt)", "id", idCarte, "opt", opt)
        End Sub
    End Module

    ''' <summary>The client card: its button, inside a C1Sizer, opens the extended profile through FidelDetailCallback.</summary>
    Public Class frmClient
        Inherits Form

        Public ReadOnly Property idClient As Integer
        Public ReadOnly btFidelDetail As New Button With {.Name = "btFidelDetail", .Text = "Fidélité étendue...", .Location = New Point(12, 40), .Size = New Size(160, 26)}

        Public Sub New(ByVal idClient As Integer)
            Me.idClient = idClient
            Text = "Client - carte n° " & idClient
            ClientSize = New Size(300, 80)
            StartPosition = FormStartPosition.CenterParent
            Dim sizer As New C1.Win.C1Sizer.C1Sizer With {.Dock = DockStyle.Fill}
            sizer.Controls.Add(New Label With {.Text = "Carte de fidélité n° " & idClient, .Location = New Point(12, 12), .AutoSize = True})
            sizer.Controls.Add(btFidelDetail)
            Controls.Add(sizer)
            AddHandler btFidelDetail.Click, Sub(s, e) If defs.FidelDetailCallback IsNot Nothing Then defs.FidelDetailCallback(s, e)
        End Sub
    End Class

    ''' <summary>The panel a card dialog shows when no module extends it.</summary>
    Public Class ucFidelAucun
        Inherits UserControl
    End Class

    ''' <summary>The card dialog.</summary>
    Public Class frmFidelInfo
        Inherits Form

        Private ReadOnly txtCard As New TextBox With {.Name = "txtCard", .Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill}

        Public Sub New()
            Text = "Carte de fidélité"
            ClientSize = New Size(360, 320)
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}
            Dim cancel As New Button With {.Text = "Annuler", .DialogResult = DialogResult.Cancel}
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
            buttons.Controls.AddRange(New Control() {cancel, ok})
            Controls.AddRange(New Control() {txtCard, buttons})
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        ''' <summary>Loads the card; False when there is no such card.</summary>
        Public Function PrepareData(ByVal idCarte As Integer, ByVal extension As UserControl, ByVal owner As Object, ByVal list1 As ArrayList, ByVal list2 As ArrayList) As Boolean
            Dim card = SqlUtils.GetTable("SELECT c.*, m.nom AS nomMag FROM CarteFidel c LEFT JOIN Magasin m ON m.id = c.idMag WHERE c.id = @id", "id", idCarte)
            If card.Rows.Count = 0 Then Return False
            txtCard.Text = String.Join(vbNewLine, card.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & " : " & Convert.ToString(card.Rows(0)(c))))
            extension.Dock = DockStyle.Bottom
            extension.Height = 0
            Controls.Add(extension)
            Return True
        End Function
    End Class

End Namespace
