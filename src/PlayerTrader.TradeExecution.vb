Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the queued players. The h slots hold visitor players going to the home file and the v
    ''' slots home players going to the visitor file. Every player leaves his team before any
    ''' arrives, so an incoming player takes the first free slot of his position, which is the one
    ''' a traded player left when the roster was full. The moves are made on copies of both files,
    ''' kept only when every player finds a slot; otherwise nobody moves and the queue stays.
    ''' </summary>
    Private Sub trade_Click(sender As Object, e As EventArgs) Handles trade.Click
        Dim hplayer() As Label = {h1player, h2player, h3player, h4player}
        Dim hpos() As Label = {h1pos, h2pos, h3pos, h4pos}
        Dim hnotes() As TextBox = {h1notes, h2notes, h3notes, h4notes}
        Dim vplayer() As Label = {v1player, v2player, v3player, v4player}
        Dim vpos() As Label = {v1pos, v2pos, v3pos, v4pos}
        Dim vnotes() As TextBox = {v1notes, v2notes, v3notes, v4notes}
        Dim tohome As New List(Of String())
        Dim tovisitor As New List(Of String())
        Dim i As Integer
        Dim h() As String = hraw.Clone(), v() As String = vraw.Clone()
        For i = 0 To 3
            If hpos(i).Visible = True Then tohome.Add(TakePlayer(v, hpos(i).Text, hplayer(i).Text, hnotes(i).Text))
            If vpos(i).Visible = True Then tovisitor.Add(TakePlayer(h, vpos(i).Text, vplayer(i).Text, vnotes(i).Text))
        Next
        For Each p In tohome
            If Not PutPlayer(h, p) Then Exit Sub
        Next
        For Each p In tovisitor
            If Not PutPlayer(v, p) Then Exit Sub
        Next
        hraw = h : vraw = v
        For i = 0 To 3
            hplayer(i).Text = "" : hplayer(i).Visible = False
            hpos(i).Text = "" : hpos(i).Visible = False
            hnotes(i).Text = "" : hnotes(i).Visible = False
            vplayer(i).Text = "" : vplayer(i).Visible = False
            vpos(i).Text = "" : vpos(i).Visible = False
            vnotes(i).Text = "" : vnotes(i).Visible = False
        Next
        h1remove.Visible = False : h2remove.Visible = False : h3remove.Visible = False : h4remove.Visible = False
        v1remove.Visible = False : v2remove.Visible = False : v3remove.Visible = False : v4remove.Visible = False
        trade.Enabled = False
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        hpositions_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Start index, record size, slot count and notes field of each position in a team file. A
    ''' free-agent file keeps the same record sizes between its --POS-- markers.
    ''' </summary>
    Private Function TradeLayout(pos As String) As Integer()
        Select Case pos
            Case "QB" : Return {28, 8, 4, 6}
            Case "RB" : Return {60, 11, 5, 9}
            Case "WR" : Return {115, 11, 8, 9}
            Case "KR/PR" : Return {203, 5, 4, 3}
            Case "K/P" : Return {223, 9, 5, 7}
            Case "DB" : Return {268, 9, 6, 7}
            Case "LB" : Return {322, 7, 6, 5}
            Case "DL" : Return {364, 7, 6, 5}
            Case Else : Return {469, 5, 8, 3}
        End Select
    End Function

    ''' <summary>
    ''' Takes the named player's record out of raw and returns it with the position in front and
    ''' the queued notes in its notes field. A team file keeps the slot as empty fields; a
    ''' free-agent file loses the record.
    ''' </summary>
    Private Function TakePlayer(ByRef raw() As String, pos As String, name As String, notes As String) As String()
        Dim lay() As Integer = TradeLayout(pos)
        Dim j As Integer = FirstRecord(raw, pos)
        While j >= 0 AndAlso Not raw(j).StartsWith("--") AndAlso (raw(1) = "F~A~F" Or j < lay(0) + lay(1) * lay(2))
            If raw(j) = name Then
                Dim rec(lay(1)) As String
                rec(0) = pos
                Array.Copy(raw, j, rec, 1, lay(1))
                rec(1 + lay(3)) = notes
                If raw(1) = "F~A~F" Then
                    Dim rest As List(Of String) = raw.ToList()
                    rest.RemoveRange(j, lay(1))
                    raw = rest.ToArray()
                Else
                    Dim k As Integer
                    For k = j To j + lay(1) - 1
                        raw(k) = ""
                    Next
                End If
                Return rec
            End If
            j = j + lay(1)
        End While
        Return Nothing
    End Function

    ''' <summary>
    ''' Puts a record from TakePlayer into the first free slot of its position in a team file, or
    ''' at the end of its section in a free-agent file. A full team position takes no one and
    ''' returns False.
    ''' </summary>
    Private Function PutPlayer(ByRef raw() As String, rec() As String) As Boolean
        If rec Is Nothing Then Return True
        Dim lay() As Integer = TradeLayout(rec(0))
        Dim j As Integer = FirstRecord(raw, rec(0))
        If raw(1) = "F~A~F" Then
            While Not raw(j).StartsWith("--")
                j = j + lay(1)
            End While
            Dim rest As List(Of String) = raw.ToList()
            rest.InsertRange(j, rec.Skip(1))
            raw = rest.ToArray()
        Else
            While j < lay(0) + lay(1) * lay(2)
                If raw(j) = "" Then
                    Array.Copy(rec, 1, raw, j, lay(1))
                    Return True
                End If
                j = j + lay(1)
            End While
            MsgBox("There is no free " & rec(0) & " slot for " & rec(1) & ".")
            Return False
        End If
        Return True
    End Function

    Private Function FirstRecord(raw() As String, pos As String) As Integer
        If raw(1) = "F~A~F" Then Return Array.IndexOf(raw, "--" & pos & "--") + 1
        Return TradeLayout(pos)(0)
    End Function

    Private Sub vSave_Click(sender As Object, e As EventArgs) Handles vSave.Click
        saveisV = True
        ShowSave(vraw)
    End Sub

    Private Sub hSave_Click(sender As Object, e As EventArgs) Handles hSave.Click
        saveisV = False
        ShowSave(hraw)
    End Sub

    ''' <summary>
    ''' A team file is saved through the starter panel, which opens with the recommended starters
    ''' and the file's defensive base. A free-agent file has no depth chart, so its fields are
    ''' written back as they stand.
    ''' </summary>
    Private Sub ShowSave(raw() As String)
        If raw(1) = "F~A~F" Then
            Dim dlg As New SaveFileDialog
            dlg.Filter = "Free Agency Files (*.xegf)|*.xegf"
            dlg.FileName = raw(0)
            If dlg.ShowDialog() = DialogResult.OK Then IO.File.WriteAllText(dlg.FileName, String.Join(",", raw))
        Else
            If raw(408) = "3-4" Then baseDstarters.SelectedIndex = 0 Else baseDstarters.SelectedIndex = 1
            Button8_Click(Nothing, Nothing)
            Starterpanel.Visible = True
            Starterpanel.BringToFront()
        End If
    End Sub
End Class
