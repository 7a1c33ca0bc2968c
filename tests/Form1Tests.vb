Imports System.Windows.Forms
Imports Xunit

' All tests stay in this one class: WinForms under Mono wants one thread.
Public Class Form1Tests
    ' What the window should open on, worked out here from today's date: the ISO week (53 reads as
    ' 1, the program's rule) and its Friday, one week earlier from Monday to Thursday.
    Private ReadOnly week As Integer
    Private ReadOnly weeksBack As Integer
    Private ReadOnly vrijdag As Date

    Public Sub New()
        Dim today = Date.Today
        Dim monday = today.AddDays(-((today.DayOfWeek + 6) Mod 7))
        week = (monday.AddDays(3).DayOfYear - 1) \ 7 + 1
        If week = 53 Then week = 1
        vrijdag = monday.AddDays(4)
        If today < vrijdag Then weeksBack = 1
        vrijdag = vrijdag.AddDays(-7 * weeksBack)
    End Sub

    Private Shared Function Open() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Url(day As Date, hour As String) As String
        Return "https://gemist.slam.nl/" & day.ToString("yyyyMMdd") & hour & ".mp3"
    End Function

    Private Shared Function Player(form As Form1) As AxWMPLib.AxWindowsMediaPlayer
        Return form.Controls("AxWindowsMediaPlayer1")
    End Function

    ' The week shown after going back from the start, with the program's wrap from week 0 to 52.
    Private Function Shown(back As Integer) As String
        Dim w = week - weeksBack - back
        Return If(w <= 0, w + 52, w).ToString()
    End Function

    <Fact>
    Public Sub OpensOnTheCurrentWeekAndItsFriday()
        Using form = Open()
            Assert.Equal(Shown(0), form.Controls("Label5").Text)
            Assert.Equal(vrijdag.ToString("yyyyMMdd"), form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WeekButtonsMoveBackAndForthWithinTheirLimits()
        Using form = Open()
            Dim back = CType(form.Controls("Button2"), Button)
            Dim forward = CType(form.Controls("Button7"), Button)

            back.PerformClick()
            Assert.Equal(Shown(1), form.Controls("Label5").Text)
            Assert.Equal(vrijdag.AddDays(-7).ToString("yyyyMMdd"), form.Controls("TextBox1").Text)
            Assert.True(forward.Enabled)
            forward.PerformClick()
            Assert.Equal(Shown(0), form.Controls("Label5").Text)
            Assert.Equal(vrijdag.ToString("yyyyMMdd"), form.Controls("TextBox1").Text)

            ' Back stops four weeks before the current week, in January too, where the label wraps;
            ' forward stops at the week the window opened on, whose Friday has aired.
            For i = 1 To 4
                If back.Enabled Then back.PerformClick()
            Next
            Assert.Equal(Shown(4 - weeksBack), form.Controls("Label5").Text)
            Assert.False(back.Enabled)
            For i = 1 To 6
                If forward.Enabled Then forward.PerformClick()
            Next
            Assert.Equal(Shown(0), form.Controls("Label5").Text)
            Assert.Equal(vrijdag.ToString("yyyyMMdd"), form.Controls("TextBox1").Text)
            Assert.False(forward.Enabled)
            Assert.True(back.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ShowButtonsPlayTheirHour()
        Using form = Open()
            For Each show In {("Button3", "17"), ("Button4", "12"), ("Button5", "18"), ("Button6", "20")}
                CType(form.Controls(show.Item1), Button).PerformClick()
                Assert.Equal(Url(vrijdag, show.Item2), Player(form).URL)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TypedHourIsPaddedToTwoDigits()
        Using form = Open()
            For Each typed In {("7", "07"), ("21", "21")}
                form.Controls("TextBox3").Text = typed.Item1
                CType(form.Controls("Button1"), Button).PerformClick()
                Assert.Equal(typed.Item2, form.Controls("TextBox3").Text)
                Assert.Equal(Url(vrijdag, typed.Item2), Player(form).URL)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ViaBrowserKeepsTheAddressFromThePlayer()
        Using form = Open()
            Dim toggle = CType(form.Controls("Button8"), Button)
            Dim show = CType(form.Controls("Button3"), Button)

            toggle.PerformClick()
            Assert.Equal("Ingeschakeld", form.Controls("Label7").Text)
            Try
                show.PerformClick()
            Catch ex As System.ComponentModel.Win32Exception
                ' Mono cannot hand an address to a browser.
            End Try
            Assert.Null(Player(form).URL)

            toggle.PerformClick()
            Assert.Equal("Uitgeschakeld", form.Controls("Label7").Text)
            show.PerformClick()
            Assert.Equal(Url(vrijdag, "17"), Player(form).URL)
        End Using
    End Sub
End Class
