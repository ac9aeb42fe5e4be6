' Finds every key of the shared bitmap dictionary that occurs inside a given name, falling back to
' one default entry when none occur.
Imports System.Drawing
Imports System.Linq
Imports System.Collections.Generic

Module ModColors
    ''' <summary>
    ''' Must be assigned before GetTexture runs, since its keys are read directly.
    ''' </summary>
    Public brush As Dictionary(Of String, Bitmap)

    Function GetTexture(ByVal name As String) As String()
        ' 检查国际化命名，例如用“单位名称-状态.JPG”
        ' 检查国际化，例如用“ Canada.jpg-Allies, Canada”完成自动搜索
        ' 如果没有找到，则加入默认的背景
        Dim r() As String = brush.Keys.Where(Function(b) name.Contains(b)).ToArray
        If r.Length = 0 OrElse r Is Nothing Then
            ' No key matched, so the single default entry is returned instead.
            Return New String() {"FFFFFF"}
        End If
        Return r
    End Function

End Module
