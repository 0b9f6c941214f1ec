' Computes a remainder by repeated subtraction for a non-negative dividend and positive divisor,
' throwing ArgumentException for any other input.
Option Strict On
Option Explicit On 

Module basSamp0502

    Friend Function flngMod(ByVal vlngNum1 As Long, ByVal vlngNum2 As Long) As Long

        If (vlngNum1 >= 0 And vlngNum2 > 0) Then
            If vlngNum1 < vlngNum2 Then
                flngMod = vlngNum1
            Else
                ' Subtracts until the value falls below the divisor; for example, 7 and 3 give 4,
                ' then 1.
                Do While vlngNum1 >= vlngNum2
                    vlngNum1 = vlngNum1 - vlngNum2
                Loop
                flngMod = vlngNum1
            End If
        Else
            Throw New ArgumentException("パラメータエラー")
        End If

    End Function

End Module
