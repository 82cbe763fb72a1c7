''' <summary>
''' Two plain classes each hold a pair of public Integer fields that their parameterless
''' constructors set to fixed starting values, which callers may freely overwrite.
''' </summary>
Public Class Class1
    ' 定義成員變數
    Public num_01 As Integer
    Public num_02 As Integer

    ' 初始化Subroutine
    Public Sub New()
        ' 初始化變數及屬性 ( 指派變數值 )
        num_01 = 101
        num_02 = 102
    End Sub

End Class

Public Class Class2
    ' 定義成員變數
    Public num_001 As Integer
    Public num_002 As Integer

    ' 初始化Subroutine
    Public Sub New()
        ' 初始化變數及屬性 ( 指派變數值 )
        num_001 = 1001
        num_002 = 2004
    End Sub
End Class
