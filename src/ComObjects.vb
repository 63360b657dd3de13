''' <summary>
''' CreateObject の代わり。この環境には COM が無いので、ProgId 属性または完全名が
''' 一致するクラスを、プログラムとその参照するアセンブリから探して作成する。
''' </summary>
Module ComObjects

    Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
        Dim asms As New List(Of System.Reflection.Assembly)(AppDomain.CurrentDomain.GetAssemblies())
        For Each an As System.Reflection.AssemblyName In GetType(ComObjects).Assembly.GetReferencedAssemblies()
            asms.Add(System.Reflection.Assembly.Load(an))
        Next
        For Each asm As System.Reflection.Assembly In asms
            Dim types As Type()
            Try
                types = asm.GetTypes()
            Catch ex As System.Reflection.ReflectionTypeLoadException
                Continue For
            End Try
            For Each t As Type In types
                Dim attr = CType(Attribute.GetCustomAttribute(t, GetType(System.Runtime.InteropServices.ProgIdAttribute)), System.Runtime.InteropServices.ProgIdAttribute)
                If (attr IsNot Nothing AndAlso String.Equals(attr.Value, ProgId, StringComparison.OrdinalIgnoreCase)) OrElse t.FullName = ProgId Then
                    Return Activator.CreateInstance(t)
                End If
            Next
        Next
        Throw New Exception("ActiveX コンポーネントはオブジェクトを作成できません。: " & ProgId)
    End Function

End Module
