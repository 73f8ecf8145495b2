Option Strict Off
Option Explicit On

Namespace dsMedicalRecordsUtil
        Public Class DesignerUtil
            Public Shared Function IsDesignTime() As Boolean
                Dim asm As System.Reflection.Assembly = GetType(System.Int32).Assembly

                If asm IsNot Nothing AndAlso asm.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
                    Return True
                Else
                    Return False
                End If
            End Function 'IsDesignTime

            Public Shared Function IsRunTime() As Boolean
                Dim asm As System.Reflection.Assembly = GetType(System.Int32).Assembly

                If asm IsNot Nothing AndAlso asm.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                    Return True
                Else
                    Return False
                End If
            End Function 'IsRunTime
        End Class
End Namespace
