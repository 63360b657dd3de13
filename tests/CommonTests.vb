Imports System.ComponentModel

''' <summary>
''' Common の規則：数値の入力チェック、パターンの複製・削除（すべての計画テーブル）、エクスポートしてインポート。
''' </summary>
Public Class CommonTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the folder path that FreshDb returns; the export test puts its plain, encrypted and
    ''' decrypted files inside it.
    ''' </summary>
    Private ReadOnly dir As String
    ''' <summary>
    ''' One Common instance serves every call within a test, and xUnit builds a fresh test-class
    ''' instance for each test, so no state carries over between tests.
    ''' </summary>
    Private ReadOnly obj As New Common

    Public Sub New()
        dir = FreshDb()
        AutoCloseMessages()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied to a list first, because disposing a form removes it from the live
        ' collection and would change it during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' With the default pat_no of 0 the pattern filter is left off, so the count spans every
    ''' pattern of the family; for example, Count("loan_tbl", 1, 3) counts "loan_tbl WHERE family_no
    ''' = 1 AND fami_pat_no = 3".
    ''' </summary>
    Private Shared Function Count(ByVal tbl As String, ByVal family_no As Integer, Optional ByVal pat_no As Integer = 0) As Integer
        Return Form2Tests.Count(tbl & " WHERE family_no = " & family_no & If(pat_no > 0, " AND fami_pat_no = " & pat_no, ""))
    End Function

    <Fact>
    Public Sub NumCk_and_NumCkTxn_take_whole_numbers_only()
        Dim ok As New CancelEventArgs
        obj.NumCk("1200", ok)
        Dim bad As New CancelEventArgs
        obj.NumCk("12.5", bad)
        '入力欄は空でもよい
        Dim box As New TextBox
        Dim empty As New CancelEventArgs
        obj.NumCkTxn(box, empty)
        box.Text = "1,000"
        Dim badBox As New CancelEventArgs
        obj.NumCkTxn(box, badBox)

        ' Cancel is set only for the two rejected inputs: "12.5" has a decimal point and "1,000"
        ' has a comma. The empty box passes, so exactly two messages are expected, one for each
        ' rejection.
        Assert.Equal({False, True, False, True}, {ok.Cancel, bad.Cancel, empty.Cancel, badBox.Cancel})
        Assert.Equal({"小数点なしの数値しか入力できません", "小数点なしの数値しか入力できません"}, Messages)
    End Sub

    <Fact>
    Public Sub NumCkn_and_NumCkTx_take_signed_decimals()
        Dim ok As New CancelEventArgs
        obj.NumCkn("-1.5", ok)
        Dim bad As New CancelEventArgs
        obj.NumCkn("abc", bad)
        Dim box As New TextBox
        Dim empty As New CancelEventArgs
        obj.NumCkTx(box, empty)
        box.Text = "2.5%"
        Dim badBox As New CancelEventArgs
        obj.NumCkTx(box, badBox)

        ' A minus sign and a decimal point are accepted here. "abc" and the trailing percent sign
        ' in "2.5%" are rejected, and again the empty box raises no message.
        Assert.Equal({False, True, False, True}, {ok.Cancel, bad.Cancel, empty.Cancel, badBox.Cancel})
        Assert.Equal({"数値しか入力できません", "数値しか入力できません"}, Messages)
    End Sub

    <Fact>
    Public Sub patCopy_and_patDel_touch_only_that_pattern_in_every_plan_table()
        ' Rows for pattern 3 of family 1 and pattern 1 of family 2 are controls: the last asserts
        ' check that copy and delete leave them untouched.
        Exec("INSERT INTO loan_tbl (family_no, fami_pat_no, loan_no, loan_mno) VALUES (1, 1, 1, 'A銀行'), (1, 3, 1, 'C銀行'), (2, 1, 1, 'B銀行')")
        ' Two identical rows in one pattern check that the copy carries every row, not just one
        ' per pattern.
        Exec("INSERT INTO houseyear_tbl (family_no, fami_pat_no) VALUES (1, 1), (1, 1)")
        Dim tables As String() = {"fam_pat_tbl", "fam_stru_tbl", "emergency_pat_tbl", "arrd_found_tbl", "increase_budget_pay_tbl", "pension_cal_tbl", "surpen_fai_tbl", "loan_tbl", "houseyear_tbl"}

        '複製ボタンと同じ：枠2を消して、枠1を枠2へ
        obj.patDel("\money.sdf", 1, 2)
        obj.patCopy(1, 1)
        ' Row counts are compared table by table in array order, so a table whose copy is missing
        ' or doubled fails at its own position.
        Assert.Equal(tables.Select(Function(t) Count(t, 1, 1)), tables.Select(Function(t) Count(t, 1, 2)))
        ' The copied loan row keeps its text value, not only the row count.
        Assert.Equal("A銀行", Scalar("SELECT loan_mno FROM loan_tbl WHERE family_no = 1 AND fami_pat_no = 2"))

        '消した枠は、使われていない枠（5）と同じ行になる
        obj.patDel("\money.sdf", 1, 1)
        ' The comparison is made per table, so a table with leftover rows for the deleted pattern,
        ' or one missing rows that an unused pattern has, fails.
        Assert.Equal(tables.Select(Function(t) Count(t, 1, 5)), tables.Select(Function(t) Count(t, 1, 1)))
        '他のパターン・他の家族の行はそのまま
        Assert.Equal(2, Count("houseyear_tbl", 1, 2))
        Assert.Equal(1, Count("loan_tbl", 1, 3))
        Assert.Equal(1, Count("loan_tbl", 2, 1))
    End Sub

    <Fact>
    Public Sub dataOut_then_dataReads_adds_the_rows_as_a_new_family_and_a_wrong_password_fails()
        Exec("INSERT INTO loan_tbl (family_no, fami_pat_no, loan_no, loan_mno) VALUES (1, 2, 1, 'A銀行')")
        Dim enc As String = Path.Combine(dir, "out.opd")
        Dim back As String = Path.Combine(dir, "back.enc")
        Using dialog As New SaveFileDialog With {.FileName = Path.Combine(dir, "plain.opd")}
            ' dataOut returns the path of the plain file, filtered by the condition array;
            ' EncryptFile reads it from that path and writes the encrypted copy to enc.
            obj.EncryptFile(obj.dataOut(dialog, {"family_no = 1"}), enc, "YOUR_PASSWORD")
        End Using

        ' ThrowsAny accepts a failure either in the decrypt with the wrong password or in the
        ' import that follows it.
        Assert.ThrowsAny(Of Exception)(
            Sub()
                obj.DecryptFile(enc, back, "other")
                obj.dataReads(back, False, "1")
            End Sub)
        ' family_tbl still holds only its single row, so the failed attempt added no family.
        Assert.Equal(1, Form2Tests.Count("family_tbl"))

        obj.DecryptFile(enc, back, "YOUR_PASSWORD")
        obj.dataReads(back, False, "1")

        Assert.Equal("山田 太郎", Scalar("SELECT main_name FROM family_tbl WHERE family_no = 2"))
        Dim tables As String() = {"fam_pat_tbl", "fam_stru_tbl", "emergency_pat_tbl", "arrd_found_tbl", "increase_budget_pay_tbl", "pension_cal_tbl", "surpen_fai_tbl", "loan_tbl"}
        ' Each plan table has as many rows for the new family 2 as for family 1, so the import
        ' carries every table in the list, pattern numbers included.
        Assert.Equal(tables.Select(Function(t) Count(t, 1)), tables.Select(Function(t) Count(t, 2)))
        Assert.Equal("A銀行", Scalar("SELECT loan_mno FROM loan_tbl WHERE family_no = 2 AND fami_pat_no = 2"))
        ' The decrypted file no longer exists after dataReads succeeds.
        Assert.False(File.Exists(back))
    End Sub

End Class
