Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class FrmMainTests

    ''' <summary>
    ''' Looks the name up only among the form's top-level controls and converts the result to
    ''' CheckBox implicitly, so a control of another type fails the cast.
    ''' </summary>
    Private Shared Function Box(form As frmMain, name As String) As CheckBox
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' Each row first checks a different style box, so the test shows that the style is added to
    ''' the existing bits rather than replacing them. For example, Italic over Bold must give Bold
    ''' Or Italic, then drop back to Bold.
    ''' </summary>
    <Theory>
    <InlineData("chkBold", FontStyle.Bold, "chkItalic")>
    <InlineData("chkItalic", FontStyle.Italic, "chkBold")>
    <InlineData("chkUnderline", FontStyle.Underline, "chkBold")>
    Public Sub StyleBoxSetsAndClearsItsStyleAndKeepsTheOthers(name As String, style As FontStyle, otherName As String)
        Using form As New frmMain()
            Dim label As Label = form.Controls("lblSample")
            Box(form, otherName).Checked = True
            Dim other As FontStyle = label.Font.Style
            ' Without this guard, a box that changed nothing would let the later Or comparison
            ' pass trivially.
            Assert.NotEqual(FontStyle.Regular, other)
            Box(form, name).Checked = True
            Assert.Equal(style Or other, label.Font.Style)
            Box(form, name).Checked = False
            Assert.Equal(other, label.Font.Style)
        End Using
    End Sub

    <Fact>
    Public Sub RedBoxColoursTheSampleText()
        Using form As New frmMain()
            Dim label As Label = form.Controls("lblSample")
            Box(form, "chkRed").Checked = True
            Assert.Equal(Color.Red, label.ForeColor)
            Box(form, "chkRed").Checked = False
            Assert.Equal(Color.Black, label.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ComicSansBoxChangesTheFamilyAndKeepsSizeAndStyle()
        ' These two fonts are built only to read the family names the system resolves, so the
        ' checks still hold when a requested face is substituted.
        Using form As New frmMain(), comic As New Font("Comic Sans MS", 8), arial As New Font("Arial", 8)
            Dim label As Label = form.Controls("lblSample")
            Dim before As String = label.Font.FontFamily.Name
            Assert.NotEqual(comic.FontFamily.Name, before)
            Box(form, "chkBold").Checked = True
            Box(form, "chkUnderline").Checked = True
            ' The size is read after the styles are set, so the checks show that switching family
            ' keeps the size.
            Dim size As Single = label.Font.Size
            Box(form, "chkComicSans").Checked = True
            Assert.Equal(comic.FontFamily.Name, label.Font.FontFamily.Name)
            Assert.Equal(size, label.Font.Size)
            Assert.Equal(FontStyle.Bold Or FontStyle.Underline, label.Font.Style)
            Box(form, "chkComicSans").Checked = False
            ' Unchecking is expected to give Arial's resolved family, not the family read before
            ' the change.
            Assert.Equal(arial.FontFamily.Name, label.Font.FontFamily.Name)
            Assert.Equal(size, label.Font.Size)
            Assert.Equal(FontStyle.Bold Or FontStyle.Underline, label.Font.Style)
        End Using
    End Sub
End Class
