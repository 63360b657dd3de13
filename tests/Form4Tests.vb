Imports System.Data.SqlServerCe
Imports System.Reflection
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' Form4（公的年金の計算）。Form1 の retirement1_btn と同じく、既定のインスタンスに家族・パターン番号と
''' 本人(1)を入れて開く。月数を入れてカーソルを移すと、計算した年金を出し、pension_cal_tbl に書く。
''' </summary>
Public Class Form4Tests

    <Fact>
    Public Sub Basic_pension_is_computed_and_stored()
        FreshDb()
        AutoCloseMessages()
        'Form1 の retirement1_btn と同じく開く（本人の年金計算）
        App.MyProject.Forms.Form4.family_no_text.Text = "1"
        App.MyProject.Forms.Form4.fami_pat_no_text.Text = "1"
        ' The integer 1 is converted to the text "1", which matches fs_type_no = '1' in the query
        ' below. All three boxes are set before Show, since Load reads them.
        App.MyProject.Forms.Form4.fs_type_text.Text = 1
        App.MyProject.Forms.Form4.Show()
        Dim f4 = App.MyProject.Forms.Form4
        Try
            ' Load fills in the base amount that every later calculation multiplies.
            Assert.Equal("780900", f4.pre_mon_base_text.Text)

            '納付済 360 月、全額免除 120 月（4/8）：780900 × (360 + 120 × 4/8) / (40 × 12) = 683287.5
            f4.all_premium_mon_text.Text = "360"
            ' Each month box is recalculated on Validated, which is raised by hand after Text is
            ' set.
            RaiseValidated(f4.all_premium_mon_text)
            f4.zero_premium_mon_text.Text = "120"
            RaiseValidated(f4.zero_premium_mon_text)

            ' 683287.5 is shown rounded to 683288.
            Assert.Equal("683288", f4.base_pension_text.Text)
            '同じ列の下の式（老齢基礎年金の2つ目）も、入れた月数を映す
            Assert.Equal("360", f4.all_premium_mon2_text.Text)
            '加入可能年数を 30 年に直しても計算し直して書く：780900 × 420 / (30 × 12) = 911050
            f4.join_able_year_text.Text = "30"
            RaiseValidated(f4.join_able_year_text)
            Assert.Equal("911050", f4.base_pension_text.Text)
            ' The stored row is read on a separate connection, using the program's connection
            ' string, by family, pattern and fs_type_no.
            Using conn As New SqlCeConnection(App.MySettings.Default.moneyConnectionString)
                conn.Open()
                Using cmd As New SqlCeCommand("SELECT all_premium_mon, zero_premium_mon, base_pension, join_able_year FROM pension_cal_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND fs_type_no = '1'", conn)
                    Using reader As SqlCeDataReader = cmd.ExecuteReader()
                        Assert.True(reader.Read())
                        Assert.Equal(360, CInt(reader(0)))
                        Assert.Equal(120, CInt(reader(1)))
                        Assert.Equal(911050, CInt(reader(2)))
                        Assert.Equal(30, CInt(reader(3)))
                    End Using
                End Using
            End Using
        Finally
            ' The default instance is disposed, so the next access to My.Forms.Form4 gets a new
            ' one.
            f4.Dispose()
        End Try
    End Sub

End Class
