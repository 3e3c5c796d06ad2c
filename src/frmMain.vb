Imports System
Imports System.Drawing
Imports System.Windows.Forms
Public Class frmMain

    ''' <summary>
    ''' XOR flips the Bold bit of the label's current style, not of chkBold.Checked, so box and text
    ''' agree only while nothing else changes that bit. Example: Bold Or Italic, Xor Bold, gives
    ''' Italic.
    ''' </summary>
    Private Sub chkBold_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkBold.CheckedChanged

        ' Toggle the Bold state of the label font.
        '   Note: XOR will toggle a specific bit.
        '
        lblSample.Font = New Font(lblSample.Font.FontFamily, _
                                  lblSample.Font.Size, _
                                  lblSample.Font.Style Xor System.Drawing.FontStyle.Bold)
    End Sub

    Private Sub chkItalic_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkItalic.CheckedChanged

        ' Toggle the Itilac state of the label font.
        '   Note: XOR will toggle a specific bit.
        '
        lblSample.Font = New Font(lblSample.Font.FontFamily, _
                                  lblSample.Font.Size, _
                                  lblSample.Font.Style Xor System.Drawing.FontStyle.Italic)
    End Sub

    ''' <summary>
    ''' Same XOR toggle as Bold, so the other style bits are kept.
    ''' </summary>
    Private Sub chkUnderline_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkUnderline.CheckedChanged

        ' Toggle the Underline state of the label font.
        '   Note: XOR will toggle a specific bit.
        '
        lblSample.Font = New Font(lblSample.Font.FontFamily, _
                                  lblSample.Font.Size, _
                                  lblSample.Font.Style Xor System.Drawing.FontStyle.Underline)

    End Sub

    Private Sub chkRed_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRed.CheckedChanged

        ' Colour follows Checked directly rather than toggling, so it cannot drift out of step.
        If chkRed.Checked() Then
            ' Set the forecolor of the label.
            lblSample.ForeColor = Color.Red
        Else
            ' Set the forecolor of the label.
            lblSample.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkComicSans_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkComicSans.CheckedChanged

        ' Size and Style are carried over so the bold, italic and underline choices survive the
        ' family change.
        If chkComicSans.Checked() Then
            ' Toggle the font of the label.
            lblSample.Font = New Font("Comic Sans MS", lblSample.Font.Size, lblSample.Font.Style)
        Else
            ' Toggle the font of the label.
            lblSample.Font = New Font("Arial", lblSample.Font.Size, lblSample.Font.Style)
        End If
    End Sub
End Class
