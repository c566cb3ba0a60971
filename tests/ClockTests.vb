''' <summary>
''' Each test builds the form as the program does and reads its 20 lamps back into the clock face
''' they show, "hh:mm:ss" in 12-hour form, so a lamp lit or left unlit by mistake changes the text.
''' </summary>
Public Class ClockTests
    Private Const ClockFace = "hh\:mm\:ss"
    Private Shared ReadOnly LitColour As Integer = CType(New Resources.ResourceManager("BinaryDeskClock.Resources",
        GetType(frmBinaryDeskClock).Assembly).GetObject("lit"), Bitmap).GetPixel(9, 9).ToArgb()

    ' Lamp picUnitCB is bit B (worth 1, 2, 4, 8) of column C (1 tens, 2 ones); missing lamps count 0.
    Private Shared Function Shown(form As frmBinaryDeskClock) As String
        Dim digits As New List(Of String)
        For Each unit In {"Hour", "Minute", "Second"}
            Dim pair = ""
            For column = 1 To 2
                Dim digit = 0
                For bit = 1 To 4
                    Dim lamp = CType(form.Controls("pic" & unit & column & bit), PictureBox)
                    If lamp IsNot Nothing AndAlso CType(lamp.Image, Bitmap).GetPixel(9, 9).ToArgb() = LitColour Then digit += 1 << (bit - 1)
                Next
                pair &= digit
            Next
            digits.Add(pair)
        Next
        Return String.Join(":", digits)
    End Function

    <Fact>
    Sub StartLightsTheCurrentTime()
        Using form As New frmBinaryDeskClock()
            Dim before = DateTime.Now.ToString(ClockFace)
            form.Show()
            Assert.Contains(Shown(form), {before, DateTime.Now.ToString(ClockFace)})
        End Using
    End Sub

    <Fact>
    Sub TimerRedrawsFromTheClock()
        Using form As New frmBinaryDeskClock()
            form.UpdateTime(DateTime.Now.AddHours(5).AddMinutes(30).AddSeconds(30))
            Dim deadline = DateTime.Now.AddSeconds(2.5)
            Do Until Shown(form) = DateTime.Now.ToString(ClockFace) OrElse DateTime.Now > deadline
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.Equal(DateTime.Now.ToString(ClockFace), Shown(form))
        End Using
    End Sub

    <Fact>
    Sub UpdateTimeLightsTheGivenTime()
        Using form As New frmBinaryDeskClock()
            form.UpdateTime(New DateTime(2026, 1, 1, 13, 5, 9))
            Assert.Equal("01:05:09", Shown(form))
        End Using
    End Sub

    ' Each row is one rule of the lookup tables; times are applied in turn, the last one shown.
    <Theory>
    <InlineData("00:00:00", "12:00:00")> ' midnight shows 12, and minute and second 0 light nothing
    <InlineData("12:00:00", "12:00:00")> ' noon shows 12 as well
    <InlineData("23:47:56", "11:47:56")> ' an afternoon hour shows its morning twin; tens 4 and 5 take three lamps
    <InlineData("23:59:59 10:00:00", "10:00:00")> ' no lamp keeps its state from the call before
    Sub LookupTablesFollowTheirRules(times As String, expected As String)
        Using form As New frmBinaryDeskClock()
            For Each time In times.Split(" "c)
                form.UpdateTime(DateTime.Parse("2026-01-01 " & time))
            Next
            Assert.Equal(expected, Shown(form))
        End Using
    End Sub
End Class
