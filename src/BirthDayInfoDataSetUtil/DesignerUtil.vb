' Both functions look at the assembly that defines Integer and report whether its upper-cased full
' name ends with a fixed string, each testing a different string and sharing no state.
Namespace BirthDayInfoDataSetUtil
Public Class DesignerUtil

    Public Shared Function IsDesignTime() As Boolean
        Dim coreLibrary As Reflection.Assembly = GetType(Integer).Assembly
        If coreLibrary Is Nothing = False Then
            ' ToUpper makes the suffix match ignore case.
            If coreLibrary.FullName.ToUpper.EndsWith("B77A5C561934E089") = True Then
                Return True
            End If
        End If
        Return False
    End Function

    Public Shared Function IsRunTime() As Boolean
        Dim coreLibrary As Reflection.Assembly = GetType(Integer).Assembly
        If coreLibrary Is Nothing = False Then
            If coreLibrary.FullName.ToUpper.EndsWith("969DB8053D3322AC") = True Then
                Return True
            End If
        End If
        Return False
    End Function

End Class
End Namespace
