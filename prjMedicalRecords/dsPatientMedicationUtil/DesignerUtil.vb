Imports System.Reflection

Namespace dsPatientMedicationUtil
    
    Public Class DesignerUtil
        
        ''' <summary>
        ''' Returns True only when the full name of the assembly defining Int32 ends with this fixed
        ''' suffix; a null assembly gives False.
        ''' </summary>
        Public Shared Function IsDesignTime() As Boolean
            
            Dim coreAssembly As Assembly = Assembly.GetAssembly(GetType(System.Int32))
            If (Not (coreAssembly) Is Nothing) Then
                ' Upper-casing the name first makes this match case-insensitive against the
                ' upper-case literal.
                If coreAssembly.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
                    Return True
                End If
                Return False
            End If
            Return False
        End Function
        
        ''' <summary>
        ''' Same test against a different suffix, so at most one of IsDesignTime and IsRunTime is
        ''' True, and both may be False.
        ''' </summary>
        Public Shared Function IsRunTime() As Boolean
            
            Dim coreAssembly As Assembly = Assembly.GetAssembly(GetType(System.Int32))
            If (Not (coreAssembly) Is Nothing) Then
                If coreAssembly.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                    Return True
                End If
                Return False
            End If
            Return False
        End Function
    End Class
End Namespace
