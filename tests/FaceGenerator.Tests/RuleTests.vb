''' <summary>The rules the jobs rest on, beyond what the job tests already walk through.</summary>
Public Class RuleTests
    Inherits FormTest

    ''' <summary>The loading timer's random interval is a step of 7 ms and never 0, which Timer refuses.</summary>
    <Fact>
    Public Sub Start_TimerIntervalIsNeverZero()
        For i = 1 To 40
            F.Form1.Show()
            Assert.Contains(F.Form1.TimerRun.Interval, {7, 14, 21, 28, 35, 42, 49, 56, 63})
            F.Form1 = Nothing
        Next
    End Sub

    ''' <summary>Slot n of the 384x192 sheet sits at x = ((n - 1) Mod 4) * 96, y = ((n - 1) \ 4) * 96.</summary>
    <Fact>
    Public Sub Charset_EachSlotHasItsPlace()
        Art("Bases/base1", Color.Blue, Full)
        Dim main = Launch()
        main.Button3.PerformClick()
        main.btnAsChrset.PerformClick()
        Dim sheet = F.Form7
        Pump(Function() sheet.Imageswap.Image IsNot Nothing)
        Dim slots = {sheet.slot1, sheet.slot2, sheet.slot3, sheet.slot4, sheet.slot5, sheet.slot6, sheet.slot7, sheet.slot8}
        For n = 1 To 8
            Raise(slots(n - 1), "OnClick", EventArgs.Empty)
            sheet.SetFront.PerformClick()
            SameColor(Color.Blue, Px(sheet.render_preview.Image, ((n - 1) Mod 4) * 96 + 48, ((n - 1) \ 4) * 96 + 48))
            If n < 8 Then Assert.Equal(0, Px(sheet.render_preview.Image, (n Mod 4) * 96 + 48, (n \ 4) * 96 + 48).A)
        Next
    End Sub

    ''' <summary>Realign's move buttons shift the hair one pixel on each click, the first one included.</summary>
    <Fact>
    Public Sub Realign_EachClickMovesTheHair()
        Art("hair/hair1", Color.Red, New Rectangle(40, 40, 10, 10))
        Dim main = Launch()
        Dim realign = F.Form6
        realign.Show()
        realign.Button1.PerformClick()
        SameColor(Color.Red, Px(main.hcolorPreview.Image, 45, 39))
        Assert.Equal(0, Px(main.hcolorPreview.Image, 45, 49).A)
        realign.Button4.PerformClick()
        SameColor(Color.Red, Px(main.hcolorPreview.Image, 50, 39))
        Assert.Equal(0, Px(main.hcolorPreview.Image, 40, 39).A)
    End Sub
End Class
