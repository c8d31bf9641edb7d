''' <summary>
''' Computes Intgr times the next lower integers, LtrCount factors in all, and separately closes
''' then reshows frmOpen, returning True.
''' </summary>
Module Module1
    ''' <summary>
    ''' Factorial(6, 3) = 6 * 5 * 4 = 120; a LtrCount of 1 returns Intgr.
    ''' </summary>
    Public Function Factorial(ByVal Intgr As Integer, ByVal LtrCount As Integer)
        Dim myFac As Integer = Intgr
        ' LtrCount of zero or below skips the loop and returns Intgr.
        For i = 1 To LtrCount - 1
            myFac = myFac * (Intgr - i)
        Next i
        Return myFac
    End Function
    Public Function RestartfrmOpen()
        RestartfrmOpen = True
        frmOpen.Close()
        frmOpen.Show()
    End Function
End Module
