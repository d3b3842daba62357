' When the form loads, it preselects the first entry in each of three list controls.
Imports System.Data.OleDb

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub PlayerTrader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 throws if a list is empty, so each must hold at least one item.
        vpositions.SelectedIndex = 0
        vFAFLevel.SelectedIndex = 0
        hFAFLevel.SelectedIndex = 0

    End Sub


End Class
