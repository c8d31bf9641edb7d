''' <summary>
''' Builds per-letter hint lines for the four-, five- and six-letter word lists read from frmMain's
''' text boxes, then lets the user print or close. On load, each comma-separated list is split, and
''' for each lowercase letter a to z the words starting with that letter are counted. Only letters
''' with a nonzero count are appended, as "letter - count : ". Printing hides the toolbar first so
''' it stays out of the printed image, and closing the form returns focus to frmMain.
''' </summary>
Public Class frmPrint

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.ToolStrip1.Visible = False
        Me.PrintForm1.Print()
        Me.Close()
    End Sub

    Private Sub frmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim arrFourHints As Array, arrFiveHints As Array, arrSixHints As Array
        'Put Available words in an array
        arrFourHints = Split(frmMain.txtFourAvail.Text, ", ")
        arrFiveHints = Split(frmMain.txtFiveAvail.Text, ", ")
        arrSixHints = Split(frmMain.txtSixAvail.Text, ", ")

        Dim ctr As Short
        ' The codes 97 to 122 are "a" through "z", so the loop visits each letter once.
        Dim cnt As Integer = 97
        Do
            ctr = 0

            For i = 0 To UBound(arrFourHints)
                ' An empty list splits into one empty string, and its empty first character
                ' matches no letter, so nothing is added.
                If Mid(arrFourHints(i), 1, 1) = Chr(cnt) Then
                    ctr += 1
                End If
            Next i
            If ctr > 0 Then
                txtFourHints.Text = txtFourHints.Text & Chr(cnt) & " - " & CStr(ctr) & " : "
            End If
            ctr = 0
            For i = 0 To UBound(arrFiveHints)
                If Mid(arrFiveHints(i), 1, 1) = Chr(cnt) Then
                    ctr += 1
                End If
            Next i
            If ctr > 0 Then
                txtFiveHints.Text = txtFiveHints.Text & Chr(cnt) & " - " & CStr(ctr) & " : "
            End If
            ctr = 0
            For i = 0 To UBound(arrSixHints)
                If Mid(arrSixHints(i), 1, 1) = Chr(cnt) Then
                    ctr += 1
                End If
            Next i
            If ctr > 0 Then
                txtSixHints.Text = txtSixHints.Text & Chr(cnt) & " - " & CStr(ctr) & " : "
            End If
            cnt += 1
        Loop While cnt <= 122

        ' This drops the last two characters of the final separator, so "a - 2 : " becomes "a - 2
        ' ".
        If Me.txtFourHints.TextLength > 2 Then
            Me.txtFourHints.Text = Mid(Me.txtFourHints.Text, 1, Me.txtFourHints.TextLength - 2)
        End If
        If Me.txtFiveHints.TextLength > 2 Then
            Me.txtFiveHints.Text = Mid(Me.txtFiveHints.Text, 1, Me.txtFiveHints.TextLength - 2)
        End If
        If Me.txtSixHints.TextLength > 2 Then
            Me.txtSixHints.Text = Mid(Me.txtSixHints.Text, 1, Me.txtSixHints.TextLength - 2)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmPrint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.Focus()
    End Sub

End Class
