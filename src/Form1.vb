''' <summary>
''' Builds audio URLs for an archive from a Friday date and lets the user step that date back and
''' forward one week at a time. load_date turns the offset datecalc into a yyyyMMdd string in
''' TextBox1. Every routine that moves weeks changes datecalc by 7 and tempweek by 1 together, so
''' the date and the week shown in Label5 stay in step. Form1_Load must run first: it sets
''' WeekNumber, steps back a week on Monday to Thursday, and fixes startweek, which bounds forward
''' navigation. The play buttons append a two-digit suffix and send the URL to the embedded player
''' or to Process.Start, as the extern flag chooses.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Week of the year at load, with 53 folded to 1; it stays fixed and anchors the back limit.
    ''' </summary>
    Dim WeekNumber As Integer
    ''' <summary>
    ''' Week number currently shown; each stepping routine wraps it to stay within 1 to 52.
    ''' </summary>
    Dim tempweek As Integer
    Dim startweek As Integer
    Dim dLastVrijdag As Date
    Dim dag As String
    Dim dagnaam As String
    Dim maand As String
    Dim jaar As String
    ''' <summary>
    ''' Only ever changed in steps of 7, so it is always -5 plus a multiple of 7 and always lands on
    ''' a Friday.
    ''' </summary>
    Dim datecalc As Integer = -5
    ''' <summary>
    ''' When True, URLs go to Process.Start instead of the embedded player; Button8 toggles it.
    ''' </summary>
    Dim extern As Boolean = False

    ''' <summary>
    ''' Sets dLastVrijdag to the Friday of the week chosen by datenumer and writes it to TextBox1 as
    ''' yyyyMMdd. Weekday runs from Monday=1 to Sunday=7, so -5 gives this week's Friday. On a
    ''' Wednesday, -(3-5) adds 2 days. Each further +7 moves one week back.
    ''' </summary>
    Sub load_date(datenumer As Integer)

        dLastVrijdag = Now.AddDays(-(Weekday(Now, Microsoft.VisualBasic.FirstDayOfWeek.Monday) + datenumer))

        dag = Format(dLastVrijdag, "dd")
        maand = Format(dLastVrijdag, "MM")
        jaar = Format(dLastVrijdag, "yyyy")

        TextBox1.Text = jaar & maand & dag

    End Sub

    Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        load_date(datecalc)

        WeekNumber = DatePart(DateInterval.WeekOfYear, Date.Today, Microsoft.VisualBasic.FirstDayOfWeek.Monday, Microsoft.VisualBasic.FirstWeekOfYear.FirstFourDays)
        ' Get the week of the year
        If WeekNumber = 53 Then
            ' Week 53 is shown as week 1, the same wrap that Button7_Click applies.
            WeekNumber = 1
        End If

        Label5.Text = WeekNumber
        tempweek = WeekNumber


        ' The day name is taken in Dutch whatever the current culture, so that the cases below match.
        dagnaam = Now.ToString("dddd", New Globalization.CultureInfo("nl-NL"))

        ' Only Monday to Thursday step back, because -5 on those days gives a Friday still ahead;
        ' on Friday to Sunday it gives today or a past Friday, so the current week is kept.
        Select Case dagnaam

            Case "maandag"
                weeknummer()
                Exit Select

            Case "dinsdag"
                weeknummer()
                Exit Select

            Case "woensdag"
                weeknummer()
                Exit Select

            Case "donderdag"
                weeknummer()
                Exit Select
        End Select
        ' Taken after the possible step back, so forward navigation stops at the latest week whose
        ' Friday is not in the future.
        startweek = tempweek
    End Sub

    ''' <summary>
    ''' Steps one week back, the same way as Button2_Click; only Form1_Load calls it.
    ''' </summary>
    Sub weeknummer()

        datecalc = datecalc + 7
        load_date(datecalc)
        tempweek = tempweek - 1
        Label5.Text = tempweek
        If tempweek = 0 Then
            tempweek = 52
            Label5.Text = tempweek
        End If
        If tempweek = 53 Then
            tempweek = 1
            Label5.Text = tempweek
        End If

    End Sub

        ''' <summary>
        ''' A one-character suffix gets a leading zero, so 7 becomes 07 and the URL ends in the
        ''' eight date digits plus two.
        ''' </summary>
        Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

            If TextBox3.Text.Length = 1 Then
                TextBox3.Text = "0" & TextBox3.Text
            End If

            Dim url As String
            url = "https://gemist.slam.nl/" & TextBox1.Text & TextBox3.Text & ".mp3"

            If extern = False Then
                AxWindowsMediaPlayer1.URL = url
            Else
                ' Hands the URL to the shell, which opens it with the default handler for https
                ' links.
                System.Diagnostics.Process.Start(url)
            End If

        End Sub

    Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click


        If extern = False Then
            extern = True
            Label7.Text = "Ingeschakeld"
        Else
            extern = False
            Label7.Text = "Uitgeschakeld"
        End If

    End Sub

    ''' <summary>
    ''' Same as Button1_Click but with a fixed suffix; Button4 to Button6 differ only in that
    ''' suffix.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim url As String
        url = "https://gemist.slam.nl/" & TextBox1.Text & "17.mp3"


        If extern = False Then
            AxWindowsMediaPlayer1.URL = url
        Else
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim url As String
        url = "https://gemist.slam.nl/" & TextBox1.Text & "12.mp3"


        If extern = False Then
            AxWindowsMediaPlayer1.URL = url
        Else
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim url As String
        url = "https://gemist.slam.nl/" & TextBox1.Text & "18.mp3"


        If extern = False Then
            AxWindowsMediaPlayer1.URL = url
        Else
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim url As String
        url = "https://gemist.slam.nl/" & TextBox1.Text & "20.mp3"


        If extern = False Then
            AxWindowsMediaPlayer1.URL = url
        Else
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        tempweek = tempweek - 1
        Label5.Text = tempweek
        If tempweek = 0 Then
            tempweek = 52
            Label5.Text = tempweek
        End If

        ' Forward (Button7) is disabled at the week the form started on, and back (Button2) four
        ' weeks before the current week, wrapped below week 1 like the label.
        If tempweek = startweek Then
            Button7.Enabled = False

        Else

            Button7.Enabled = True
        End If

        ' For WeekNumber 10 the limit is 6; for WeekNumber 2 it is 50, four steps back through 1,
        ' 52, 51.
        If tempweek = If(WeekNumber > 4, WeekNumber - 4, WeekNumber + 48) Then
            Button2.Enabled = False
        Else
            Button2.Enabled = True
        End If

        ' No other guard stops going past the limit; the disabled Button2 is what prevents it.
        datecalc = datecalc + 7
        Call load_date(datecalc)

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        tempweek = tempweek + 1

        ' The unwrapped value is shown first and rewritten below when 53 wraps to 1.
        Label5.Text = tempweek

        If tempweek = 53 Then
            tempweek = 1
            Label5.Text = tempweek
        End If

        If tempweek = startweek Then
            Button7.Enabled = False
        Else

            Button7.Enabled = True

        End If

        If tempweek = If(WeekNumber > 4, WeekNumber - 4, WeekNumber + 48) Then
            Button2.Enabled = False
        Else
            Button2.Enabled = True
        End If

        ' Subtracting 7 makes the Friday seven days later, the reverse of Button2_Click.
        datecalc = datecalc - 7
        Call load_date(datecalc)

    End Sub
End Class
