Partial Class DataSet1


    Partial Public Class area_mst6_1DataTable

    End Class

End Class
