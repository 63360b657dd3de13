Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

''' <summary>
''' 各画面から obj として呼ばれる共通処理（入力チェック、表示設定、進捗表示、Excel、パターンの複製・削除、
''' エクスポート・インポート、暗号化、コンボボックスの項目読込）。
''' データベースは |DataDirectory|（実行ファイルのフォルダ、各画面の apPath と同じ場所）の money.sdf。
''' </summary>
Public Class Common

    ''' <summary>
    ''' 家族番号とパターン番号を持つ計画テーブル。パターンの複製・削除とエクスポートの対象。
    ''' </summary>
    Private ReadOnly planTables As String() = {
        "all_income_tbl", "all_incomeyear_tbl", "ano_imcome_tbl", "ano_imcomeyear_tbl", "arrd_found_c1year_tbl",
        "arrd_found_c2year_tbl", "arrd_found_dyear_tbl", "arrd_found_tbl", "bus_bene_cyear_tbl",
        "bus_bene_dyear_tbl", "bus_bene_tbl", "child_edu_tbl", "child_eduyear_tbl", "child_mar_tbl",
        "child_maryear_tbl", "damage_ins_tbl", "damage_insyear_tbl", "durable_goods_tbl", "durable_goodsyear_tbl",
        "eme_ano_income_tbl", "eme_ano_incomeyear_tbl", "eme_chi_edu_tbl", "eme_chi_mar_tbl",
        "eme_child_eduyear_tbl", "eme_child_maryear_tbl", "eme_damage_ins_tbl", "eme_damage_insyear_tbl",
        "eme_dura_goods_tbl", "eme_durable_goodsyear_tbl", "eme_fut_inc_tbl", "eme_hou_yc_tbl", "eme_house_tbl",
        "eme_houseyear_tbl", "eme_leisure_tbl", "eme_leisureyear_tbl", "eme_life_ins_tbl", "eme_life_insyear_tbl",
        "eme_loan_tbl", "eme_loanyear_tbl", "eme_re_interd_tbl", "eme_re_interdyear_tbl", "eme_second_life_tbl",
        "eme_second_lifeyear_tbl", "eme_soc_ins_tbl", "eme_soc_insyear_tbl", "eme_tax_tbl", "eme_taxyear_tbl",
        "eme_tmp_income_tbl", "eme_tmp_incomeyear_tbl", "emergency_pat_tbl", "fam_pat_tbl", "fam_stru_tbl",
        "fin_asset_tbl", "fin_assetyear_tbl", "from_to_tbl", "future_inc_tbl", "future_pay_tbl", "hou_yc_tbl",
        "house_tbl", "houseyear_tbl", "increase_budget_ain_tbl", "increase_budget_dep_tbl", "increase_budget_in_tbl",
        "increase_budget_pay_tbl", "leisure_tbl", "leisureyear_tbl", "life_ins_tbl", "life_insyear_tbl", "loan_tbl",
        "loanyear_tbl", "oth_income_tbl", "oth_incomeyear_tbl", "payment_tbl", "paymentyear_tbl", "pension_cal_tbl",
        "re_interd_tbl", "re_interdyear_tbl", "real_estate_tbl", "second_life_tbl", "second_lifyear_tbl",
        "soc_ins_tbl", "soc_insyear_tbl", "surpen_fai_tbl", "surpen_faiyear_tbl", "tax_tbl", "taxyear_tbl",
        "tmp_imcome_tbl", "tmp_imcomeyear_tbl", "transfer_fund_tbl"}

#Region "入力チェック"
    '整数の列（金額・年齢・年）：半角数字のみ
    Public Sub NumCk(ByVal str As String, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not Regex.IsMatch(str, "^[0-9]+$") Then
            MsgBox("小数点なしの数値しか入力できません")
            e.Cancel = True
        End If
    End Sub

    '率・小数の列：符号と小数点を含む数値
    Public Sub NumCkn(ByVal str As String, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not Regex.IsMatch(str, "^-?[0-9]+(\.[0-9]+)?$") Then
            MsgBox("数値しか入力できません")
            e.Cancel = True
        End If
    End Sub

    'テキストボックス（金額・率）：空欄か、符号と小数点を含む数値
    Public Sub NumCkTx(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim str As String = DirectCast(sender, Control).Text
        If str <> "" Then
            NumCkn(str, e)
        End If
    End Sub

    'テキストボックス（整数の金額）：空欄か、半角数字のみ
    Public Sub NumCkTxn(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim str As String = DirectCast(sender, Control).Text
        If str <> "" Then
            NumCk(str, e)
        End If
    End Sub
#End Region

#Region "表示設定"
    '数値の列を右寄せにする
    Public Sub RSet(ByVal dgv As DataGridView, ByVal cols As Integer())
        For Each i As Integer In cols
            dgv.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    'パネル内の金額欄（子供番号 no の学校別金額）を IME オフ・右寄せにする
    Public Sub TxImeRset(ByVal pnl As Panel, ByVal no As Integer)
        For Each c As Control In pnl.Controls
            If TypeOf c Is TextBox Then
                c.ImeMode = ImeMode.Disable
                DirectCast(c, TextBox).TextAlign = HorizontalAlignment.Right
            End If
        Next
    End Sub

    '画面の入力欄（パネル内のすべてのテキストボックス）を IME オフ・右寄せにする
    Public Sub FormCk(ByVal pnl As Control)
        For Each c As Control In pnl.Controls
            If TypeOf c Is TextBox Then
                c.ImeMode = ImeMode.Disable
                DirectCast(c, TextBox).TextAlign = HorizontalAlignment.Right
            ElseIf c.HasChildren Then
                FormCk(c)
            End If
        Next
    End Sub

    'プログレスバーと％表示
    Public Sub progress(ByVal bar As ProgressBar, ByVal percentLabel As Label, ByVal max As Integer, ByVal pos As Integer)
        bar.Value = pos
        percentLabel.Text = CInt(pos / max * 100) & "%"
        bar.Refresh()
        percentLabel.Refresh()
    End Sub
#End Region

#Region "Excel"
    '残っている Excel（ブックの画面）を閉じる
    Public Sub ExcelKill()
        Dim xlAssembly = GetType(Excel.Application).Assembly
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Assembly Is xlAssembly Then
                f.Close()
            End If
        Next
    End Sub

    'シートに家族名・パターン名の見出しを書く（"fam_name"、"pat_name" を idx 行目の値に置き換える）
    Public Sub ds(ByVal fam As DataTable, ByVal pat As DataTable, ByVal idx As Integer, ByVal famText As String, ByVal patText As String,
                  ByVal xlSheet As Excel.Worksheet, ByVal famRow As Integer, ByVal patRow As Integer)
        xlSheet.Cells(famRow, 1) = famText.Replace("fam_name", ColText(fam, idx, "fam_name"))
        xlSheet.Cells(patRow, 1) = patText.Replace("pat_name", ColText(pat, idx, "pat_name"))
    End Sub

    Private Function ColText(ByVal dt As DataTable, ByVal idx As Integer, ByVal col As String) As String
        If dt.Rows.Count > idx AndAlso Not IsDBNull(dt.Rows(idx)(col)) Then
            Return dt.Rows(idx)(col).ToString
        End If
        Return ""
    End Function
#End Region

#Region "パターンの削除・複製"
    'パターン pat_no の行をすべての計画テーブルから削除し、使われていない枠の行（money.sql の pat_slot）を書く
    Public Sub patDel(ByVal path As String, ByVal family_no As Integer, ByVal pat_no As Integer)
        Using conn As New SqlCeConnection("Data Source=|DataDirectory|" & path)
            conn.Open()
            Dim tran As SqlCeTransaction = conn.BeginTransaction()
            DeleteRows(conn, tran, family_no, pat_no)
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.Transaction = tran
            cmd.CommandText = "INSERT INTO pat_slot (family_no, fami_pat_no) VALUES (@family_no, @fami_pat_no)"
            cmd.Parameters.AddWithValue("@family_no", family_no)
            cmd.Parameters.AddWithValue("@fami_pat_no", pat_no)
            cmd.ExecuteNonQuery()
            tran.Commit()
        End Using
    End Sub

    Private Sub DeleteRows(ByVal conn As SqlCeConnection, ByVal tran As SqlCeTransaction, ByVal family_no As Integer, ByVal pat_no As Integer)
        For Each tbl As String In planTables
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.Transaction = tran
            cmd.CommandText = "DELETE FROM [" & tbl & "] WHERE family_no = @family_no AND fami_pat_no = @fami_pat_no"
            cmd.Parameters.AddWithValue("@family_no", family_no)
            cmd.Parameters.AddWithValue("@fami_pat_no", pat_no)
            cmd.ExecuteNonQuery()
        Next
    End Sub

    'パターン pat_no + 1 の行を消し、パターン pat_no の行をすべての計画テーブルでパターン pat_no + 1 として複製する
    Public Sub patCopy(ByVal family_no As Integer, ByVal pat_no As Integer)
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Dim tran As SqlCeTransaction = conn.BeginTransaction()
            DeleteRows(conn, tran, family_no, pat_no + 1)
            For Each tbl As String In planTables
                Dim cmd As SqlCeCommand = conn.CreateCommand()
                cmd.Transaction = tran
                cmd.CommandText = "SELECT * FROM [" & tbl & "] WHERE family_no = @family_no AND fami_pat_no = @fami_pat_no"
                cmd.Parameters.AddWithValue("@family_no", family_no)
                cmd.Parameters.AddWithValue("@fami_pat_no", pat_no)
                InsertRows(conn, tran, tbl, Fill(cmd), "fami_pat_no", pat_no + 1)
            Next
            tran.Commit()
        End Using
    End Sub
#End Region

#Region "エクスポート・インポート"
    ''' <summary>
    ''' 条件（family_no = n）に合う family_tbl と計画テーブルの行を、スキーマ付き XML で保存先に書く。
    ''' 戻り値は保存先のパス。
    ''' </summary>
    Public Function dataOut(ByVal dialog As SaveFileDialog, ByVal conditions As String()) As String
        Dim data As New DataSet("money")
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            For Each tbl As String In {"family_tbl"}.Concat(planTables)
                Dim cmd As SqlCeCommand = conn.CreateCommand()
                cmd.CommandText = "SELECT * FROM [" & tbl & "] WHERE " & String.Join(" AND ", conditions)
                Dim dt As DataTable = Fill(cmd)
                dt.TableName = tbl
                data.Tables.Add(dt)
            Next
        End Using
        data.WriteXml(dialog.FileName, XmlWriteMode.WriteSchema)
        Return dialog.FileName
    End Function

    ''' <summary>
    ''' dataOut のファイルを読み、新しい家族番号（最大の家族番号 + 1）で money.sdf に登録する。
    ''' 一家族モード（single_flag）は呼び出し側で廃止されているため、family_no は使わない。
    ''' 読み込んだ復号ファイルは削除する。
    ''' </summary>
    Public Sub dataReads(ByVal path As String, ByVal single_flag As Boolean, ByVal family_no As String)
        Dim data As New DataSet
        data.ReadXml(path, XmlReadMode.ReadSchema)
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Dim tran As SqlCeTransaction = conn.BeginTransaction()
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.Transaction = tran
            cmd.CommandText = "SELECT MAX(family_no) FROM family_tbl"
            Dim max As Object = cmd.ExecuteScalar()
            Dim new_no As Integer = If(IsDBNull(max) OrElse max Is Nothing, 1, CInt(max) + 1)
            For Each tbl As String In {"family_tbl"}.Concat(planTables)
                If data.Tables.Contains(tbl) Then
                    InsertRows(conn, tran, tbl, data.Tables(tbl), "family_no", new_no)
                End If
            Next
            tran.Commit()
        End Using
        File.Delete(path)
    End Sub

    Private Function Fill(ByVal cmd As SqlCeCommand) As DataTable
        Dim dt As New DataTable
        Dim da As New SqlCeDataAdapter(cmd)
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>
    ''' dt の行を tbl に追加する。id（自動採番）は除き、keyCol は keyVal に置き換える。
    ''' 列はテーブルにある列だけを使う。
    ''' </summary>
    Private Sub InsertRows(ByVal conn As SqlCeConnection, ByVal tran As SqlCeTransaction, ByVal tbl As String,
                           ByVal dt As DataTable, ByVal keyCol As String, ByVal keyVal As Integer)
        If dt.Rows.Count = 0 Then Exit Sub
        Dim cmd As SqlCeCommand = conn.CreateCommand()
        cmd.Transaction = tran
        cmd.CommandText = "SELECT * FROM [" & tbl & "] WHERE 1 = 0"
        Dim tblCols As DataTable = Fill(cmd)
        Dim cols As New List(Of String)
        For Each c As DataColumn In dt.Columns
            If c.ColumnName <> "id" AndAlso tblCols.Columns.Contains(c.ColumnName) Then
                cols.Add(c.ColumnName)
            End If
        Next
        cmd = conn.CreateCommand()
        cmd.Transaction = tran
        cmd.CommandText = "INSERT INTO [" & tbl & "] ([" & String.Join("], [", cols) & "]) VALUES (" &
            String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")"
        For Each r As DataRow In dt.Rows
            cmd.Parameters.Clear()
            For i As Integer = 0 To cols.Count - 1
                cmd.Parameters.AddWithValue("@p" & i, If(cols(i) = keyCol, keyVal, r(cols(i))))
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub
#End Region

#Region "暗号化"
    ''' <summary>
    ''' DES で暗号化する。鍵と IV はパスワードと乱数のソルトから作り、ソルトをファイルの先頭に置く。
    ''' </summary>
    Public Sub EncryptFile(ByVal inPath As String, ByVal outPath As String, ByVal password As String)
        Dim salt(7) As Byte
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(salt)
        End Using
        Using des As DES = DesFor(password, salt),
              outFs As New FileStream(outPath, FileMode.Create, FileAccess.Write)
            outFs.Write(salt, 0, salt.Length)
            Using cs As New CryptoStream(outFs, des.CreateEncryptor(), CryptoStreamMode.Write)
                Dim data As Byte() = File.ReadAllBytes(inPath)
                cs.Write(data, 0, data.Length)
            End Using
        End Using
    End Sub

    'EncryptFile のファイルを復号する
    Public Sub DecryptFile(ByVal inPath As String, ByVal outPath As String, ByVal password As String)
        Using inFs As New FileStream(inPath, FileMode.Open, FileAccess.Read)
            Dim salt(7) As Byte
            inFs.Read(salt, 0, salt.Length)
            Using des As DES = DesFor(password, salt),
                  cs As New CryptoStream(inFs, des.CreateDecryptor(), CryptoStreamMode.Read),
                  outFs As New FileStream(outPath, FileMode.Create, FileAccess.Write)
                cs.CopyTo(outFs)
            End Using
        End Using
    End Sub

    Private Function DesFor(ByVal password As String, ByVal salt As Byte()) As DES
        Dim kdf As New Rfc2898DeriveBytes(password, salt, 1000)
        Dim des As DES = New DESCryptoServiceProvider()
        des.Key = kdf.GetBytes(8)
        des.IV = kdf.GetBytes(8)
        Return des
    End Function
#End Region

#Region "コンボボックスの項目読込"
    'マスタの名前と登録済みの値を Form1 の一覧のコンボボックス列（列の DataPropertyName が col）に追加する
    Private Sub AddItems(ByVal dgv As DataGridView, ByVal col As String, ByVal sql As String,
                         ByVal family_no As Integer, ByVal pat_no As Integer, Optional ByVal eme_no As Integer = 0)
        Dim cb As DataGridViewComboBoxColumn = dgv.Columns.OfType(Of DataGridViewComboBoxColumn)().
            FirstOrDefault(Function(c) c.DataPropertyName = col)
        If cb Is Nothing Then Exit Sub
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@family_no", family_no)
            cmd.Parameters.AddWithValue("@fami_pat_no", pat_no)
            If eme_no > 0 Then cmd.Parameters.AddWithValue("@emergency_pat_no", eme_no)
            For Each r As DataRow In Fill(cmd).Rows
                If Not IsDBNull(r(0)) AndAlso Not cb.Items.Contains(r(0).ToString) Then
                    cb.Items.Add(r(0).ToString)
                End If
            Next
        End Using
    End Sub

    Private Function PatSql(ByVal col As String, ByVal tbl As String) As String
        Return "SELECT DISTINCT [" & col & "] FROM [" & tbl & "] WHERE family_no = @family_no AND fami_pat_no = @fami_pat_no"
    End Function

    'マスタの名前（登録済みの値と合わせて選べるようにする）
    Private Function MstSql(ByVal col As String, ByVal mst As String) As String
        Return "SELECT [" & col & "] FROM [" & mst & "]"
    End Function

    Private Function EmeSql(ByVal col As String, ByVal tbl As String) As String
        Return PatSql(col, tbl) & " AND emergency_pat_no = @emergency_pat_no"
    End Function

    '本万が一・配万が一・本就労不能・配就労不能（1～4）の住宅・耐久消費財・レジャーの一覧
    Private Function EmeGrids(ByVal eme_no As Integer) As DataGridView()
        Select Case eme_no
            Case 1
                Return {Form1.maineme_house_datalist, Form1.maineme_durable_goods_datalist, Form1.maineme_leisure_datalist}
            Case 2
                Return {Form1.subeme_house_datalist, Form1.subeme_durable_goods_datalist, Form1.subeme_leisure_datalist}
            Case 3
                Return {Form1.maininc_house_datalist, Form1.maininc_durable_goods_datalist, Form1.maininc_leisure_datalist}
            Case Else
                Return {Form1.subinc_house_datalist, Form1.subinc_durable_goods_datalist, Form1.subinc_leisure_datalist}
        End Select
    End Function

    Public Sub loan_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.loan_datalist, "loan_mno", MstSql("loan_name", "loan_mst") & " UNION " & PatSql("loan_mno", "loan_tbl"), family_no, pat_no)
    End Sub

    Public Sub life_ins_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.life_ins_datalist, "li_company_mno", MstSql("li_company_name", "li_company_mst") & " UNION " & PatSql("li_company_mno", "life_ins_tbl"), family_no, pat_no)
    End Sub

    Public Sub damage_ins_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.damage_ins_datalist, "da_company_mno", MstSql("da_company_name", "da_company_mst") & " UNION " & PatSql("da_company_mno", "damage_ins_tbl"), family_no, pat_no)
    End Sub

    Public Sub ano_income_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.ano_income_datalist, "ano_imcome_name", MstSql("ano_income", "ano_income_mst") & " UNION " & PatSql("ano_imcome_name", "ano_imcome_tbl"), family_no, pat_no)
    End Sub

    Public Sub eme_loan_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.eme_loan_datalist, "loan_mno", MstSql("loan_name", "loan_mst") & " UNION " & PatSql("loan_mno", "eme_loan_tbl"), family_no, pat_no)
    End Sub

    Public Sub eme_life_ins_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.eme_life_ins_datalist, "li_company_mno", MstSql("li_company_name", "li_company_mst") & " UNION " & PatSql("li_company_mno", "eme_life_ins_tbl"), family_no, pat_no)
    End Sub

    Public Sub eme_damage_ins_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.eme_damage_ins_datalist, "da_company_mno", MstSql("da_company_name", "da_company_mst") & " UNION " & PatSql("da_company_mno", "eme_damage_ins_tbl"), family_no, pat_no)
    End Sub

    Public Sub eme_ano_income_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.eme_ano_income_datalist, "ano_imcome_mno", MstSql("ano_income", "ano_income_mst") & " UNION " & PatSql("ano_imcome_mno", "eme_ano_income_tbl"), family_no, pat_no)
    End Sub

    '住宅の不動産欄：保有不動産の名前と登録済みの値
    Public Sub real_estate_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.house_datalist, "real_estate_no",
                 PatSql("real_estate_name", "real_estate_tbl") & " UNION " & PatSql("real_estate_no", "house_tbl"), family_no, pat_no)
    End Sub

    Public Sub durable_goods_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.durable_goods_datalist, "durable_goods_name", MstSql("durable_goods_name", "durable_goods_mst") & " UNION " & PatSql("durable_goods_name", "durable_goods_tbl"), family_no, pat_no)
    End Sub

    Public Sub leisure_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer)
        AddItems(Form1.leisure_datalist, "leisure_name", MstSql("leisure_name", "leisure_mst") & " UNION " & PatSql("leisure_name", "leisure_tbl"), family_no, pat_no)
    End Sub

    Public Sub eme_real_estate_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer, ByVal eme_no As Integer)
        AddItems(EmeGrids(eme_no)(0), "real_estate_no",
                 PatSql("real_estate_name", "real_estate_tbl") & " UNION " & EmeSql("real_estate_no", "eme_house_tbl"), family_no, pat_no, eme_no)
    End Sub

    Public Sub eme_durable_goods_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer, ByVal eme_no As Integer)
        AddItems(EmeGrids(eme_no)(1), "durable_goods_name", MstSql("durable_goods_name", "durable_goods_mst") & " UNION " & EmeSql("durable_goods_name", "eme_dura_goods_tbl"), family_no, pat_no, eme_no)
    End Sub

    Public Sub eme_leisure_AddItems(ByVal family_no As Integer, ByVal pat_no As Integer, ByVal eme_no As Integer)
        AddItems(EmeGrids(eme_no)(2), "leisure_name", MstSql("leisure_name", "leisure_mst") & " UNION " & EmeSql("leisure_name", "eme_leisure_tbl"), family_no, pat_no, eme_no)
    End Sub
#End Region

End Class
