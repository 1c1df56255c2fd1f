' Enables, clears and fills the input and result controls of a repair-policy form as the user
' changes options. Three mode radio buttons decide which of bt最適化 and bt選択 is enabled and whether
' gp1–gp3 can be used. Choosing a member in lt部材 fills cb損傷形態, and choosing a group in cb_gr
' filters dv7グループ to fill cb_br. Each of these fills ends by setting a selection in code, so the
' next handler in the chain also runs. Almost every change wipes the txd_/txc_ result boxes and
' txave, so results shown always belong to the current inputs.
Partial Public Class 最適修繕政策
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler does not test Checked, so it also runs when the button is unchecked. The rb予防
    ''' and rb事後 handlers repeat the same reset: gp2 enabled, cb_gr and cb_br disabled, and every
    ''' result box emptied.
    ''' </summary>
    Private Sub rb一般_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb一般.CheckedChanged
        gp2.Enabled = True
        cb_gr.Enabled = False
        cb_br.Enabled = False
        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()
    End Sub

    Private Sub rb予防_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb予防.CheckedChanged
        gp2.Enabled = True
        cb_gr.Enabled = False
        cb_br.Enabled = False
        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()
    End Sub

    Private Sub rb事後_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb事後.CheckedChanged
        gp2.Enabled = True
        cb_gr.Enabled = False
        cb_br.Enabled = False
        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()
    End Sub

    ''' <summary>
    ''' Only the checked case does anything. It shows an information box and moves the selection to
    ''' rb一般, whose handler then does the standard reset. A later unchecked event for this button
    ''' skips the If.
    ''' </summary>
    Private Sub rb個別橋梁_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb個別橋梁.CheckedChanged
        If rb個別橋梁.Checked = True Then
            MessageBox.Show("現在整備中です。", "Under Construction", MessageBoxButtons.OK, MessageBoxIcon.Information)
            rb一般.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' In this mode both action buttons are disabled and gp1–gp3 are open for input. The rb最適化 and
    ''' rb補修工法選択 handlers do the opposite: they lock the three groups and enable only their own
    ''' button.
    ''' </summary>
    Private Sub rb確認_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb確認.CheckedChanged
        bt最適化.Enabled = False
        bt選択.Enabled = False
        gp1.Enabled = True
        gp2.Enabled = True
        gp3.Enabled = True
    End Sub

    Private Sub rb最適化_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb最適化.CheckedChanged
        bt最適化.Enabled = True
        bt選択.Enabled = False
        gp1.Enabled = False
        gp2.Enabled = False
        gp3.Enabled = False
    End Sub

    Private Sub rb補修工法選択_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb補修工法選択.CheckedChanged
        bt最適化.Enabled = False
        bt選択.Enabled = True
        gp1.Enabled = False
        gp2.Enabled = False
        gp3.Enabled = False
    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, which fits the Closing handler below that cancels
    ''' every close.
    ''' </summary>
    Private Sub bt選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt選択.Click
        Me.Hide()
        fr選定.Show()
    End Sub

    ''' <summary>
    ''' Results are cleared whether the option turns on or off. Then txave and lb1 are shown only
    ''' while rb平均 is checked, and the lb2 caption switches between the two cost wordings.
    ''' </summary>
    Private Sub rb平均_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb平均.CheckedChanged
        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()

        If rb平均.Checked = False Then
            txave.Visible = False
            lb1.Visible = False
            lb2.Text = "ライフサイクルコスト"
        Else
            txave.Visible = True
            lb1.Visible = True
            lb1.Text = "平均費用"
            lb2.Text = "相対費用"
        End If
    End Sub

    ''' <summary>
    ''' Only SelectedIndex values 0 to 4 set the code caption and the damage-type list. Any other
    ''' index leaves lb対象部材 as it was and leaves the list empty. For example, index 3 adds three
    ''' entries and selects the first.
    ''' </summary>
    Private Sub lt部材_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lt部材.SelectedIndexChanged

        Select Case lt部材.SelectedIndex
            Case 0
                lb対象部材.Text = "Dc"
            Case 1
                lb対象部材.Text = "Mc,Cc,Sc"
            Case 2
                lb対象部材.Text = "Pc,Ac"
            Case 3
                lb対象部材.Text = "Ms,Cs,Ss"
            Case 4
                lb対象部材.Text = "Bs"
        End Select

        With cb損傷形態
            With .Items
                .Clear()
                Select Case lt部材.SelectedIndex
                    Case 0
                        .Add("床版ひびわれ")
                        .Add("遊離石灰")
                        .Add("剥離・鉄筋露出")
                    Case 1
                        .Add("ひびわれ")
                        .Add("剥離・鉄筋露出")
                    Case 2
                        .Add("ひびわれ")
                        .Add("剥離・鉄筋露出")
                    Case 3
                        .Add("塗装劣化")
                        .Add("腐食")
                        .Add("亀裂")
                    Case 4
                        .Add("全形態")
                End Select
            End With
            cb損傷形態.Enabled = True
            ' Items.Clear has just reset the index to -1, so setting it to 0 raises
            ' cb損傷形態_SelectedIndexChanged. That handler also clears txd_ok and txc_ok, which this
            ' method does not clear itself.
            .SelectedIndex = 0
        End With

        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
    End Sub

    Private Sub cb損傷形態_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb損傷形態.SelectedIndexChanged

        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()

    End Sub

    Private Sub cb_br_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_br.SelectedIndexChanged

        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()

    End Sub

    Private Sub cb_gr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_gr.SelectedIndexChanged

        txd_4.Clear()
        txc_4.Clear()
        txd_3.Clear()
        txc_3.Clear()
        txd_2.Clear()
        txc_2.Clear()
        txd_1.Clear()
        txave.Clear()
        txd_ok.Clear()
        txc_ok.Clear()

        ' The item "全橋梁" empties RowFilter, so the view shows every row. Any other item keeps only
        ' the rows whose グループ column equals it.
        If cb_gr.SelectedItem = "全橋梁" Then

            dv7グループ.RowFilter = ""

        Else

            dv7グループ.RowFilter = ("グループ='" & cb_gr.SelectedItem & "'")

        End If

        ' n and i are declared outside this method. n holds the filtered row count, so 3 matching
        ' rows put 3 bridge names into cb_br.
        n = dv7グループ.Count

        With cb_br
            With .Items
                .Clear()
                For i = 0 To n - 1
                    .Add(dv7グループ.Item(i).Item("橋梁名"))
                Next
            End With
            ' Selecting the first name raises cb_br_SelectedIndexChanged, which repeats the result
            ' reset.
            cb_br.SelectedIndex = 0
        End With

    End Sub

    Private Sub 最適修繕政策_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Every close request through this event is cancelled, so the window can only be hidden
        ' and its control values stay in place between showings.
        e.Cancel = True

    End Sub

End Class
