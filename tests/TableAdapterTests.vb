Imports System.Data.SqlServerCe
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>TableAdapter のカスタムクエリ(*_up)。</summary>
Public Class TableAdapterTests

    ' all_val_up は家族・パターン・シナリオ・子供で決まる 1 行だけを書き換える。
    <Fact>
    Public Sub all_val_up_ChangesOnlyTheRowOfItsKeys()
        ' FreshDb gives this test its own copy of money.sdf, so the rows inserted below are not
        ' mixed with rows left by other tests.
        FreshDb()
        Using conn As New SqlCeConnection(App.MySettings.Default.moneyConnectionString)
            conn.Open()
            ' Seeds 2 × 2 × 2 × 2 = 16 rows, all with all_val 0. The second family (902) means an
            ' update that ignored the family key would change extra rows and be caught.
            For Each family As Integer In {901, 902}
                For Each pattern As Integer In {1, 2}
                    For scenario As Integer = 1 To 2
                        For child As Integer = 1 To 2
                            Using cmd As New SqlCeCommand("INSERT INTO eme_chi_edu_tbl (family_no, fami_pat_no, emergency_pat_no, child_edu_no, all_val) VALUES (@family_no, @fami_pat_no, @emergency_pat_no, @child_edu_no, 0)", conn)
                                cmd.Parameters.AddWithValue("@family_no", family)
                                cmd.Parameters.AddWithValue("@fami_pat_no", pattern)
                                cmd.Parameters.AddWithValue("@emergency_pat_no", scenario)
                                cmd.Parameters.AddWithValue("@child_edu_no", child)
                                cmd.ExecuteNonQuery()
                            End Using
                        Next
                    Next
                Next
            Next
        End Using

        ' The test passes the new value first, then family 901, pattern 1, scenario 2 and child 1.
        ' The check inside the loop below assumes that argument order.
        Dim changed As Integer = New eme_chi_edu_tblTableAdapter().all_val_up(123456D, 901, 1, 2, 1)

        ' The return value is the number of rows affected, and it must be exactly one.
        Assert.Equal(1, changed)
        Using conn As New SqlCeConnection(App.MySettings.Default.moneyConnectionString)
            conn.Open()
            Using cmd As New SqlCeCommand("SELECT family_no, fami_pat_no, emergency_pat_no, child_edu_no, all_val FROM eme_chi_edu_tbl WHERE family_no IN (901, 902)", conn)
                Using reader As SqlCeDataReader = cmd.ExecuteReader()
                    Dim count As Integer = 0
                    While reader.Read()
                        count += 1
                        ' Only the row (901, 1, 2, 1) may hold 123456. For example, (901, 1, 1, 1)
                        ' differs only in scenario and must still read 0.
                        Dim target As Boolean = CInt(reader(0)) = 901 AndAlso CInt(reader(1)) = 1 AndAlso CInt(reader(2)) = 2 AndAlso CInt(reader(3)) = 1
                        Assert.Equal(If(target, 123456D, 0D), CDec(reader(4)))
                    End While
                    ' Reading all 16 seeded rows shows that none were deleted and that each one
                    ' was checked.
                    Assert.Equal(16, count)
                End Using
            End Using
        End Using
    End Sub

End Class
