' Reports which of two fixed strings ends the core library's full name; both functions can return
' False together.
Namespace dsMedicalRecordsUtil
''' <summary>
''' Used for designer support
''' </summary>
Public Class DesignerUtil
    ''' <summary>
    ''' For design-time
    ''' </summary>
    Public Shared Function IsDesignTime() As Boolean

        ' The assembly checked is the one defining Integer, not the calling assembly.
        Dim executingAssembly As Reflection.Assembly = GetType(Integer).Assembly
        If Not executingAssembly Is Nothing Then
            ' Uppercasing makes the suffix match case-insensitive; an assembly's full name ends
            ' with its public key token.
            If executingAssembly.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' For run-time
    ''' </summary>
    Public Shared Function IsRunTime() As Boolean

        Dim executingAssembly As Reflection.Assembly = GetType(Integer).Assembly
        If Not executingAssembly Is Nothing Then
            If executingAssembly.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                Return True
            End If
        End If
        ' Any other suffix, or a missing assembly, gives False.
        Return False
    End Function
End Class
End Namespace
