''' <summary>
''' Lets the user pick bridge extraction conditions from four multi-select lists, filled with the
''' distinct values of columns of D010橋梁基本, and a combo pair of sorted completion years. Checking a
''' condition's box disables its control and clears its selection. Extract requires a selection in
''' every list whose box is unchecked, then sets ul条件判定1 to True and closes; cancel sets it False.
''' 初期化 must fill the index-aligned arrays listb, comb, checkb and member before anything uses them.
''' </summary>
Public Class 橋梁の抽出
    Friend Const nlist As Integer = 3 ' 含まれるリストの親項目の数
    Friend Const ncomb As Integer = 0 'リストではなくコンボボックスの数
    Friend Const ntotal As Integer = 4
    ''' <summary>
    ''' Bounds are upper indices: four lists (0 to nlist), five check boxes and names with index 4
    ''' for the completion year, and two combos per combo condition.
    ''' </summary>
    Friend listb(nlist) As ListBox
    Friend comb(2 * ncomb + 1) As ComboBox
    Friend checkb(nlist + 1 + ncomb) As CheckBox
    Friend member(nlist + 1 + ncomb) As String


    ''' <summary>
    ''' Keeps 初期化 to the first Load of this instance.
    ''' </summary>
    Dim 初期設定 As Boolean = False

    Private Sub 橋梁の抽出_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (初期設定) = False Then
            Call 初期化()
            初期設定 = True
        End If
        ' Reset on each load, so closing the form other than by extract leaves the result False.
        ul条件判定1 = False

    End Sub


    Private Sub 抽出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt抽出.Click
        Dim i As Integer
        ' Only lists whose box is unchecked are checked for a selection; the combo pair is never
        ' validated here.
        For i = 0 To nlist
            If checkb(i).Checked = False Then
                Dim Sanko_aite As Integer = listb(i).SelectedItems.Count
                If Sanko_aite = 0 Then
                    MessageBox.Show("「" + member(i) + "」の条件を選択して下さい", "確認")
                    Exit Sub
                End If
            End If

        Next i
        ul条件判定1 = True
        Me.Close()
    End Sub

    Private Sub キャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt中止.Click
        ul条件判定1 = False
        Me.Close()
    End Sub
    Private Sub checkbox_checkchage(ByVal index As Integer)
        Dim i As Integer

        ' Indices above nlist map to combo pairs; for example, index 4 gives i = 0 and toggles
        ' comb(0) and comb(1) together.
        Select Case index
            Case Is <= nlist
                With listb(index)
                    If checkb(index).Checked = True Then
                        .Enabled = False
                        .SelectedItem = Nothing
                    Else
                        .Enabled = True
                    End If
                End With

            Case Else
                i = (index - (nlist + 1))
                If checkb(index).Checked = True Then
                    comb(2 * i).Enabled = False
                    comb(2 * i + 1).Enabled = False
                Else
                    comb(2 * i).Enabled = True
                    comb(2 * i + 1).Enabled = True


                End If
        End Select

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb出張所.CheckedChanged
        Call checkbox_checkchage(0)
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb起点.CheckedChanged
        Call checkbox_checkchage(1)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb終点.CheckedChanged
        Call checkbox_checkchage(2)
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb示方書.CheckedChanged
        Call checkbox_checkchage(3)
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb竣工年.CheckedChanged
        Call checkbox_checkchage(4)
    End Sub

    Private Sub 初期化()
        Dim i, j As Integer
        i = 0 : j = 0

        listb(j) = lb出張所 : member(i) = "出張所" : checkb(i) = cb出張所
        i += 1 : j += 1
        listb(j) = lb起点 : member(i) = "起点側所在地" : checkb(i) = cb起点
        i += 1 : j += 1
        listb(j) = lb終点 : member(i) = "終点側所在地" : checkb(i) = cb終点
        i += 1 : j += 1
        listb(j) = lb示方書 : member(i) = "適用示方書" : checkb(i) = cb示方書
        ' i jumps to the combo condition slot nlist+1 = 4, and j restarts as the pair number.
        i = 4 : j = 0 : member(i) = "架設竣工年" : checkb(i) = cb竣工年

        comb(2 * j) = comb前竣工 : comb(2 * j + 1) = comb後竣工

        For j = 0 To nlist
            With listb(j)
                .Items.Clear()
                .SelectionMode = SelectionMode.MultiSimple
                Call parameter読み取り(member(j), listb(j))
            End With
        Next j

        For j = 0 To ncomb
            With comb(2 * j)
                .Items.Clear()
                Call parameter読み取り(member(nlist + 1 + j), comb(2 * j))
            End With
            Dim n As Integer = comb(2 * j).Items.Count
            Dim m As Integer
            ' Sized for every item, so entries left unfilled stay 0.
            Dim ary() As Integer = New Integer(n - 1) {}


            m = 0
            For i = 0 To n - 1
                ' Null and "?" entries are skipped because they cannot become integers.
                If comb(2 * j).Items(i) Is DBNull.Value = False AndAlso _
                   Not comb(2 * j).Items(i) = "?" Then
                    ary(m) = comb(2 * j).Items(i)
                    m += 1
                End If
            Next
            Array.Sort(ary)
            comb(2 * j).Items.Clear()
            comb(2 * j + 1).Items.Clear()
            For i = 0 To n - 1
                ' After sorting, the unfilled zero slots come first and are dropped. For example,
                ' items 1980, "?", 1975 give {1980, 1975, 0}, sorted to {0, 1975, 1980}, so both
                ' combos get 1975 and 1980.
                If (ary(i)) <> 0 Then
                    comb(2 * j).Items.Add(ary(i))
                    comb(2 * j + 1).Items.Add(ary(i))
                End If
            Next

        Next j


        For j = 0 To nlist
            With listb(j)
                .SelectedItem = Nothing
                .Enabled = True
            End With
        Next j
        For j = 0 To ncomb
            ' An empty combo is left without a selection, because setting SelectedIndex to 0 on it
            ' throws.
            If comb(2 * j).Items.Count > 0 Then
                comb(2 * j).SelectedIndex = 0
                comb(2 * j + 1).SelectedIndex = 0
            End If
        Next

        ' Any box that changes to checked here fires its handler, which disables the matching
        ' control.
        For i = 0 To nlist + 1 + ncomb
            checkb(i).Checked = True
        Next i
    End Sub

    Private Sub parameter読み取り(ByVal parameter As String, ByVal obj As Object)

        Dim argreader As OleDb.OleDbDataReader
        Dim argcommand As OleDb.OleDbCommand
        Dim argstr, argtable As String
        Dim myex As Exception

        argtable = "D010橋梁基本"
        '個々の明細に対するsql文の作成.   
        argstr = "SELECT " + parameter + " FROM " + argtable + " GROUP BY " + parameter
        Try
            ocn1.Open()

            argcommand = New OleDb.OleDbCommand(argstr, ocn1)

            argreader = argcommand.ExecuteReader
            While argreader.Read
                ' obj is late-bound and must expose Items. Each row's first column is added as
                ' read, including DBNull.
                obj.Items.Add(argreader.Item(0))
            End While

            argreader.Close()
            ocn1.Close()

        Catch myex
            MessageBox.Show(myex.Message)
            ocn1.Close()
            Exit Sub
        End Try
    End Sub


End Class
