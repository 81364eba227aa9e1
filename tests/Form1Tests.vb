''' <summary>
''' Renders each of Form1's four labels to a bitmap and counts pixels near gold, pixels in the text
''' colour that sit on text-coloured pixels two left and three up, and text-coloured pixels on a
''' later line. A second test runs the application, closes its main form on the first idle moment
''' and checks what was shown.
''' </summary>
Public Class Form1Tests

    Private Shared Function Near(ByVal c As Color, ByVal target As Color) As Boolean
        ' Sums the per-channel differences, so with Gold at (255,215,0) a pixel of (230,200,20)
        ' scores 25+15+20=60 and counts as near.
        Return Math.Abs(CInt(c.R) - target.R) + Math.Abs(CInt(c.G) - target.G) + Math.Abs(CInt(c.B) - target.B) < 90
    End Function

    <Fact>
    Public Sub EachLabelDrawsItsTextOverAGoldShadow()
        Using form As New Global.DropShadowText.Form1
            form.Show()
            For Each lbl As Label In {form.Label1, form.Label2, form.Label3, form.Label4}
                Using bmp As New Bitmap(lbl.Width, lbl.Height)
                    lbl.DrawToBitmap(bmp, New Rectangle(0, 0, lbl.Width, lbl.Height))
                    Dim gold = 0, textOverShadow = 0, secondLine = 0
                    ' Starting at x=2 and y=3 keeps the x-2, y-3 lookup inside the bitmap.
                    For x = 2 To bmp.Width - 1
                        For y = 3 To bmp.Height - 1
                            If Near(bmp.GetPixel(x, y), Color.Gold) Then gold += 1
                            ' The shadow is the text moved 2 right and 3 down: where the text covers
                            ' that spot too, the text colour must win.
                            If Near(bmp.GetPixel(x, y), lbl.ForeColor) AndAlso Near(bmp.GetPixel(x - 2, y - 3), lbl.ForeColor) Then textOverShadow += 1
                            ' A text-coloured pixel at or below one font height lies past the
                            ' first line.
                            If y >= lbl.Font.Height AndAlso Near(bmp.GetPixel(x, y), lbl.ForeColor) Then secondLine += 1
                        Next
                    Next
                    Assert.True(gold > 0, lbl.Name & " shows no gold shadow")
                    Assert.True(textOverShadow > 0, lbl.Name & " has its shadow over its text")
                    ' A fixed-size label's long text wraps onto a second line.
                    If Not lbl.AutoSize Then Assert.True(secondLine > 0, lbl.Name & " does not wrap its text")
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsForm1AndEndsWhenItCloses()
        Dim app As New Global.DropShadowText.My.MyApplication
        Dim shown As Form = Nothing, wasVisible As Boolean
        Dim closeIt As EventHandler = Nothing
        closeIt = Sub(sender, e)
                      ' Removing the handler first makes it run once, though Idle keeps firing.
                      RemoveHandler Application.Idle, closeIt
                      shown = app.ApplicationContext.MainForm
                      wasVisible = shown.Visible
                      shown.Close()
                  End Sub
        AddHandler Application.Idle, closeIt
        ' Run blocks until the main form closes, so the asserts see what the handler recorded.
        app.Run(New String() {})
        Assert.IsType(Of Global.DropShadowText.Form1)(shown)
        Assert.True(wasVisible)
        Assert.True(shown.IsDisposed)
    End Sub
End Class
