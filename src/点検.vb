' Loads bridge grouping and member damage data into a DataSet, copies each grouping row into an
' in-memory per-bridge record, and shows the damage rows in a grid. Bridge and member combo boxes
' drive either a list view or a summary view. Load leaves only the start button usable. Start
' fills the tables, builds b_data, and opens the session. Finish can write b_data back into the
' grouping table and push it through the adapter before the form is reset. The shared state is
' ds点検, dtグルーピング, b_data, 橋梁数, the form-level loop index i, and the bl更新 flag.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class 点検
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Starts idle: the working controls are hidden or disabled, so start is the only action.
    ''' </summary>
    Private Sub 点検_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        初期化(False)
        ' Finish stays off until a session is started, so the start and finish buttons alternate.
        bt終了.Enabled = False

    End Sub

    ''' <summary>
    ''' A new DataSet is made on every start, so a restart after finish reloads from the source
    ''' rather than filling into tables that already hold rows.
    ''' </summary>
    Private Sub bt開始_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt開始.Click
        ds点検 = New DataSet
        Db2グルーピング.Fill(ds点検, "グルーピング")
        dtグルーピング = ds点検.Tables("グルーピング")
        Db2E031.Fill(ds点検, "E031橋梁部材損傷")
        dtE031 = ds点検.Tables("E031橋梁部材損傷")
        ' The grid is bound to the view, not the table, so RowFilter changes on dvE031 change what
        ' the grid shows.
        dvグルーピング.Table = dtグルーピング
        dvE031.Table = dtE031
        DataGrid1.DataSource = dvE031
        ' Must run after dtグルーピング is assigned and before combo_fill, which reads b_data and 橋梁数.
        b_data_make()

        ' Setting Checked in code does not raise Click, so the list-mode setup in rbMICHI_Click is
        ' repeated by the lines below.
        rbMICHI.Checked = True
        ' The pending-changes flag is reset for each session; finish only prompts when it is True.
        bl更新 = False
        bt終了.Enabled = True
        bt開始.Enabled = False
        初期化(True)
        初期visible(True)
        lb橋梁名.Text = ""
        cb部材.Items.Clear()
        Call combo_fill(True, cb_br, cb部材)

    End Sub
    ''' <summary>
    ''' Shows the working area and enables the extraction group and buttons together; False is used
    ''' on load and finish, True on start.
    ''' </summary>
    Private Sub 初期化(ByVal bl As Boolean)
        tb集計.Visible = bl
        gb備考.Visible = bl
        lb橋梁名.Visible = bl
        DataGrid1.Visible = bl
        gb抽出.Enabled = bl
        bt集計.Enabled = bl
        btマニュアル.Enabled = bl


    End Sub
    ''' <summary>
    ''' Swaps between the grid with remarks (True) and the summary text box (False); combo_fill
    ''' calls it so each mode shows its own area.
    ''' </summary>
    Private Sub 初期visible(ByVal bl As Boolean)
        DataGrid1.Visible = bl
        tb集計.Visible = Not (bl)
        gb備考.Visible = bl

    End Sub
    ''' <summary>
    ''' Builds one b_data record per grouping row, so b_data(k) matches Rows(k). With zero rows,
    ''' ReDim gives an empty array and the loop does nothing.
    ''' </summary>
    Private Sub b_data_make()

        ' Inside With Me, .i and .橋梁数 are form members; i is the same field that b_data_update
        ' uses as its index.
        With Me

            橋梁数 = dtグルーピング.Rows.Count
            ReDim b_data(橋梁数 - 1)
            For .i = 0 To .橋梁数 - 1
                b_data(.i) = New weldavik.b_data
                With b_data(.i)
                    .DB管理番号 = dtグルーピング.Rows(i).Item("DB管理番号")
                    .整理番号１ = dtグルーピング.Rows(i).Item("整理番号１")
                    .整理番号２ = dtグルーピング.Rows(i).Item("整理番号２")
                    .整理番号３ = dtグルーピング.Rows(i).Item("整理番号３")
                    .橋梁C = dtグルーピング.Rows(i).Item("橋梁C")
                    .橋梁名 = dtグルーピング.Rows(i).Item("橋梁名")
                    .径間数 = dtグルーピング.Rows(i).Item("径間数")
                    .グループ = dtグルーピング.Rows(i).Item("グループ")
                    .最適化手法 = dtグルーピング.Rows(i).Item("最適化手法")
                    .再調達価額 = dtグルーピング.Rows(i).Item("再調達価額")
                    .橋面積 = dtグルーピング.Rows(i).Item("橋面積")

                    ' Columns with the コ prefix feed fields named 床版, 桁 and 下部, so the column
                    ' names and field names differ here.
                    .床版面積 = dtグルーピング.Rows(i).Item("コ床面積")
                    .桁面積 = dtグルーピング.Rows(i).Item("コ桁面積")
                    .下部面積 = dtグルーピング.Rows(i).Item("コ下面積")
                    .鋼桁面積 = dtグルーピング.Rows(i).Item("鋼桁面積")
                    .支承面積 = dtグルーピング.Rows(i).Item("支承面積")

                    .床版長さ = dtグルーピング.Rows(i).Item("コ床長さ")
                    .桁長さ = dtグルーピング.Rows(i).Item("コ桁長さ")
                    .下部長さ = dtグルーピング.Rows(i).Item("コ下長さ")
                    .鋼桁長さ = dtグルーピング.Rows(i).Item("鋼桁長さ")
                    .支承長さ = dtグルーピング.Rows(i).Item("支承長さ")

                    .床版計数_総数 = dtグルーピング.Rows(i).Item("コ床総数")
                    .桁計数_総数 = dtグルーピング.Rows(i).Item("コ桁総数")
                    .下部計数_総数 = dtグルーピング.Rows(i).Item("コ下総数")
                    .鋼桁計数_総数 = dtグルーピング.Rows(i).Item("鋼桁総数")
                    .支承計数_総数 = dtグルーピング.Rows(i).Item("支承総数")

                    ' In each damage matrix, the first index runs 1 to 4 for grades 4 down to 1,
                    ' and the second index is the damage kind. For example, コ床ひび3 goes to コ床(2,
                    ' 0). For コ床, kind 0 is ひび, 1 is 遊離 and 2 is 剥離.
                    .コ床(1, 0) = dtグルーピング.Rows(i).Item("コ床ひび4")
                    .コ床(2, 0) = dtグルーピング.Rows(i).Item("コ床ひび3")
                    .コ床(3, 0) = dtグルーピング.Rows(i).Item("コ床ひび2")
                    .コ床(4, 0) = dtグルーピング.Rows(i).Item("コ床ひび1")

                    .コ床(1, 1) = dtグルーピング.Rows(i).Item("コ床遊離4")
                    .コ床(2, 1) = dtグルーピング.Rows(i).Item("コ床遊離3")
                    .コ床(3, 1) = dtグルーピング.Rows(i).Item("コ床遊離2")
                    .コ床(4, 1) = dtグルーピング.Rows(i).Item("コ床遊離1")

                    .コ床(1, 2) = dtグルーピング.Rows(i).Item("コ床剥離4")
                    .コ床(2, 2) = dtグルーピング.Rows(i).Item("コ床剥離3")
                    .コ床(3, 2) = dtグルーピング.Rows(i).Item("コ床剥離2")
                    .コ床(4, 2) = dtグルーピング.Rows(i).Item("コ床剥離1")

                    ' コ桁 has only two kinds, so 剥離 sits at index 1 here but at index 2 in コ床.
                    .コ桁(1, 0) = dtグルーピング.Rows(i).Item("コ桁ひび4")
                    .コ桁(2, 0) = dtグルーピング.Rows(i).Item("コ桁ひび3")
                    .コ桁(3, 0) = dtグルーピング.Rows(i).Item("コ桁ひび2")
                    .コ桁(4, 0) = dtグルーピング.Rows(i).Item("コ桁ひび1")

                    .コ桁(1, 1) = dtグルーピング.Rows(i).Item("コ桁剥離4")
                    .コ桁(2, 1) = dtグルーピング.Rows(i).Item("コ桁剥離3")
                    .コ桁(3, 1) = dtグルーピング.Rows(i).Item("コ桁剥離2")
                    .コ桁(4, 1) = dtグルーピング.Rows(i).Item("コ桁剥離1")

                    .コ下(1, 0) = dtグルーピング.Rows(i).Item("コ下ひび4")
                    .コ下(2, 0) = dtグルーピング.Rows(i).Item("コ下ひび3")
                    .コ下(3, 0) = dtグルーピング.Rows(i).Item("コ下ひび2")
                    .コ下(4, 0) = dtグルーピング.Rows(i).Item("コ下ひび1")

                    .コ下(1, 1) = dtグルーピング.Rows(i).Item("コ下剥離4")
                    .コ下(2, 1) = dtグルーピング.Rows(i).Item("コ下剥離3")
                    .コ下(3, 1) = dtグルーピング.Rows(i).Item("コ下剥離2")
                    .コ下(4, 1) = dtグルーピング.Rows(i).Item("コ下剥離1")

                    ' For 鋼桁, kind 0 is 塗装, 1 is 腐食 and 2 is 亀裂.
                    .鋼桁(1, 0) = dtグルーピング.Rows(i).Item("鋼桁塗装4")
                    .鋼桁(2, 0) = dtグルーピング.Rows(i).Item("鋼桁塗装3")
                    .鋼桁(3, 0) = dtグルーピング.Rows(i).Item("鋼桁塗装2")
                    .鋼桁(4, 0) = dtグルーピング.Rows(i).Item("鋼桁塗装1")

                    .鋼桁(1, 1) = dtグルーピング.Rows(i).Item("鋼桁腐食4")
                    .鋼桁(2, 1) = dtグルーピング.Rows(i).Item("鋼桁腐食3")
                    .鋼桁(3, 1) = dtグルーピング.Rows(i).Item("鋼桁腐食2")
                    .鋼桁(4, 1) = dtグルーピング.Rows(i).Item("鋼桁腐食1")


                    .鋼桁(1, 2) = dtグルーピング.Rows(i).Item("鋼桁亀裂4")
                    .鋼桁(2, 2) = dtグルーピング.Rows(i).Item("鋼桁亀裂3")
                    .鋼桁(3, 2) = dtグルーピング.Rows(i).Item("鋼桁亀裂2")
                    .鋼桁(4, 2) = dtグルーピング.Rows(i).Item("鋼桁亀裂1")

                    ' 支承 uses only kind 0.
                    .支承(1, 0) = dtグルーピング.Rows(i).Item("支承4")
                    .支承(2, 0) = dtグルーピング.Rows(i).Item("支承3")
                    .支承(3, 0) = dtグルーピング.Rows(i).Item("支承2")
                    .支承(4, 0) = dtグルーピング.Rows(i).Item("支承1")

                    ' Only reserve values 1, 2, 3 and 5 are carried; b_data_update writes back the
                    ' same set.
                    .予備値１ = dtグルーピング.Rows(i).Item("予備値１")
                    .予備値２ = dtグルーピング.Rows(i).Item("予備値２")
                    .予備値３ = dtグルーピング.Rows(i).Item("予備値３")
                    .予備値５ = dtグルーピング.Rows(i).Item("予備値５")
                End With
            Next

        End With


    End Sub

    ''' <summary>
    ''' With pending changes, asks Yes/No/Cancel with Cancel as the default. Cancel keeps the
    ''' session open. Yes writes the data back and confirms. No closes the session and drops the
    ''' edits held in b_data.
    ''' </summary>
    Private Sub bt終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt終了.Click
        If bl更新 = True Then
            Select Case MessageBox.Show("データが更新されていますが更新しますか？", "データの更新", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button3)
                Case DialogResult.Cancel
                    Exit Sub
                Case DialogResult.Yes
                    b_data_update()
                    MessageBox.Show("データを更新しました！！", "更新", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End Select

        End If
        ' Returns the form to its idle state, the same as on load.
        bt終了.Enabled = False
        Call 初期化(False)
        bt開始.Enabled = True

    End Sub
    ''' <summary>
    ''' The inverse of b_data_make, with the same column-to-field mapping. Row i receives b_data(i),
    ''' so the table rows must keep the order and count they had when b_data was built.
    ''' </summary>
    Private Sub b_data_update()
        With Me
            For .i = 0 To .橋梁数 - 1
                With b_data(.i)

                    dtグルーピング.Rows(i)("DB管理番号") = .DB管理番号
                    dtグルーピング.Rows(i)("橋梁C") = .橋梁C
                    dtグルーピング.Rows(i)("整理番号１") = .整理番号１
                    dtグルーピング.Rows(i)("整理番号２") = .整理番号２
                    dtグルーピング.Rows(i)("整理番号３") = .整理番号３
                    dtグルーピング.Rows(i)("橋梁名") = .橋梁名
                    dtグルーピング.Rows(i)("径間数") = .径間数
                    dtグルーピング.Rows(i)("グループ") = .グループ
                    dtグルーピング.Rows(i)("最適化手法") = .最適化手法
                    dtグルーピング.Rows(i)("再調達価額") = .再調達価額
                    dtグルーピング.Rows(i)("橋面積") = .橋面積

                    dtグルーピング.Rows(i)("コ床面積") = .床版面積
                    dtグルーピング.Rows(i)("コ桁面積") = .桁面積
                    dtグルーピング.Rows(i)("コ下面積") = .下部面積
                    dtグルーピング.Rows(i)("鋼桁面積") = .鋼桁面積
                    dtグルーピング.Rows(i)("支承面積") = .支承面積

                    dtグルーピング.Rows(i)("コ床長さ") = .床版長さ
                    dtグルーピング.Rows(i)("コ桁長さ") = .桁長さ
                    dtグルーピング.Rows(i)("コ下長さ") = .下部長さ
                    dtグルーピング.Rows(i)("鋼桁長さ") = .鋼桁長さ
                    dtグルーピング.Rows(i)("支承長さ") = .支承長さ

                    dtグルーピング.Rows(i)("コ床総数") = .床版計数_総数
                    dtグルーピング.Rows(i)("コ桁総数") = .桁計数_総数
                    dtグルーピング.Rows(i)("コ下総数") = .下部計数_総数
                    dtグルーピング.Rows(i)("鋼桁総数") = .鋼桁計数_総数
                    dtグルーピング.Rows(i)("支承総数") = .支承計数_総数

                    ' Uses the same reversed grade order as b_data_make; a change to the mapping
                    ' in one method must be mirrored in the other.
                    dtグルーピング.Rows(i)("コ床ひび4") = .コ床(1, 0)
                    dtグルーピング.Rows(i)("コ床ひび3") = .コ床(2, 0)
                    dtグルーピング.Rows(i)("コ床ひび2") = .コ床(3, 0)
                    dtグルーピング.Rows(i)("コ床ひび1") = .コ床(4, 0)

                    dtグルーピング.Rows(i)("コ床遊離4") = .コ床(1, 1)
                    dtグルーピング.Rows(i)("コ床遊離3") = .コ床(2, 1)
                    dtグルーピング.Rows(i)("コ床遊離2") = .コ床(3, 1)
                    dtグルーピング.Rows(i)("コ床遊離1") = .コ床(4, 1)

                    dtグルーピング.Rows(i)("コ床剥離4") = .コ床(1, 2)
                    dtグルーピング.Rows(i)("コ床剥離3") = .コ床(2, 2)
                    dtグルーピング.Rows(i)("コ床剥離2") = .コ床(3, 2)
                    dtグルーピング.Rows(i)("コ床剥離1") = .コ床(4, 2)

                    dtグルーピング.Rows(i)("コ桁ひび4") = .コ桁(1, 0)
                    dtグルーピング.Rows(i)("コ桁ひび3") = .コ桁(2, 0)
                    dtグルーピング.Rows(i)("コ桁ひび2") = .コ桁(3, 0)
                    dtグルーピング.Rows(i)("コ桁ひび1") = .コ桁(4, 0)

                    dtグルーピング.Rows(i)("コ桁剥離4") = .コ桁(1, 1)
                    dtグルーピング.Rows(i)("コ桁剥離3") = .コ桁(2, 1)
                    dtグルーピング.Rows(i)("コ桁剥離2") = .コ桁(3, 1)
                    dtグルーピング.Rows(i)("コ桁剥離1") = .コ桁(4, 1)

                    dtグルーピング.Rows(i)("コ下ひび4") = .コ下(1, 0)
                    dtグルーピング.Rows(i)("コ下ひび3") = .コ下(2, 0)
                    dtグルーピング.Rows(i)("コ下ひび2") = .コ下(3, 0)
                    dtグルーピング.Rows(i)("コ下ひび1") = .コ下(4, 0)

                    dtグルーピング.Rows(i)("コ下剥離4") = .コ下(1, 1)
                    dtグルーピング.Rows(i)("コ下剥離3") = .コ下(2, 1)
                    dtグルーピング.Rows(i)("コ下剥離2") = .コ下(3, 1)
                    dtグルーピング.Rows(i)("コ下剥離1") = .コ下(4, 1)

                    dtグルーピング.Rows(i)("鋼桁塗装4") = .鋼桁(1, 0)
                    dtグルーピング.Rows(i)("鋼桁塗装3") = .鋼桁(2, 0)
                    dtグルーピング.Rows(i)("鋼桁塗装2") = .鋼桁(3, 0)
                    dtグルーピング.Rows(i)("鋼桁塗装1") = .鋼桁(4, 0)

                    dtグルーピング.Rows(i)("鋼桁腐食4") = .鋼桁(1, 1)
                    dtグルーピング.Rows(i)("鋼桁腐食3") = .鋼桁(2, 1)
                    dtグルーピング.Rows(i)("鋼桁腐食2") = .鋼桁(3, 1)
                    dtグルーピング.Rows(i)("鋼桁腐食1") = .鋼桁(4, 1)

                    dtグルーピング.Rows(i)("鋼桁亀裂4") = .鋼桁(1, 2)
                    dtグルーピング.Rows(i)("鋼桁亀裂3") = .鋼桁(2, 2)
                    dtグルーピング.Rows(i)("鋼桁亀裂2") = .鋼桁(3, 2)
                    dtグルーピング.Rows(i)("鋼桁亀裂1") = .鋼桁(4, 2)

                    dtグルーピング.Rows(i)("支承4") = .支承(1, 0)
                    dtグルーピング.Rows(i)("支承3") = .支承(2, 0)
                    dtグルーピング.Rows(i)("支承2") = .支承(3, 0)
                    dtグルーピング.Rows(i)("支承1") = .支承(4, 0)


                    dtグルーピング.Rows(i)("予備値１") = .予備値１
                    dtグルーピング.Rows(i)("予備値２") = .予備値２
                    dtグルーピング.Rows(i)("予備値３") = .予備値３
                    dtグルーピング.Rows(i)("予備値５") = .予備値５


                End With
            Next

            ' The adapter sends the changed rows of the grouping table to the data source. This
            ' must happen before the Close call that follows.
            Db2グルーピング.Update(ds点検, "グルーピング")
            Dc2グルーピング.Close()
        End With

    End Sub

    ''' <summary>
    ''' List mode clears the damage filter so every row shows again. It then refills the combos with
    ''' the "all" entries and hides the bridge-name label.
    ''' </summary>
    Private Sub rbMICHI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMICHI.Click
        dvE031.RowFilter = ""
        cb部材.Items.Clear()
        Call combo_fill(True, cb_br, cb部材)
        lb橋梁名.Visible = False

    End Sub

    ''' <summary>
    ''' Summary mode fills cb部材タブ without "all" entries, which also disables cb部材 and shows the
    ''' summary text box instead of the grid.
    ''' </summary>
    Private Sub rb集計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb集計.Click
        Call combo_fill(False, cb_br, cb部材タブ)
        cb要因.Items.Clear()
        lb橋梁名.Visible = False

    End Sub
    ''' <summary>
    ''' bl selects the mode. True adds the "all" entries, shows the grid and enables cb部材. False
    ''' omits them, shows the summary box and disables cb部材.
    ''' </summary>
    Private Sub combo_fill(ByVal bl As Boolean, ByRef cb_br As ComboBox, ByRef cb_compo As ComboBox)
        初期visible(bl)
        With cb_br
            With .Items
                .Clear()
                If bl = True Then
                    .Add("全橋梁")
                End If
                ' Bridge names are added in b_data order, and a name already present is skipped.
                ' For example, the names A, B, A in list mode give "全橋梁", A, B.
                For j = 0 To 橋梁数 - 1
                    If .Contains(b_data(j).橋梁名) = False Then .Add(b_data(j).橋梁名)
                Next
            End With
            ' Index 0 must exist. In list mode "全橋梁" guarantees this; in summary mode at least one
            ' bridge is needed.
            .SelectedIndex = 0
        End With
        With cb_compo
            With .Items
                .Clear()
                If bl = True Then
                    .Add("全部材")
                End If
                .Add("コンクリート床版")
                .Add("コンクリート桁")
                .Add("コンクリート下部工")
                .Add("鋼桁")
                .Add("支承")
            End With
            .SelectedIndex = 0
        End With
        ' This always targets cb部材, whichever combo was passed as cb_compo.
        cb部材.Enabled = bl


    End Sub

End Class
