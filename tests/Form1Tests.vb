Imports System.Globalization
Imports System.Windows.Forms
Imports Xunit

' Drives Form1 as the program shows it: the form shown, controls found by name, buttons clicked.
' The form formats with the current culture, so each test pins it to the invariant one.
Public Class Form1Tests

    Private Shared Function ShowForm() As Form
        ' Setting the current culture to invariant makes the form use commas as thousands
        ' separators, which the expected strings below depend on.
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New Global.BigInteger.Form1()
        form.Show()
        ' Processing pending window messages lets the form's load and paint handlers run before
        ' any control is read.
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        ' The search includes nested containers, and indexing the first match throws if no control
        ' has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Text(form As Form, name As String) As String
        Return Find(form, name).Text
    End Function

    Private Shared Sub Click(form As Form, name As String)
        DirectCast(Find(form, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        Using program = Process.Start(GetType(Global.BigInteger.Form1).Assembly.Location)
            ' WaitForExit returns False if the process is still running after five seconds, so the
            ' test passes only while the window keeps it alive.
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub WindowShowsLargestInt32AndInt64()
        Using form = ShowForm()
            Assert.Equal("2,147,483,647", Text(form, "txtLargestInt32"))
            Assert.Equal("9,223,372,036,854,775,807", Text(form, "txtLargestInt64"))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertGivesExactInchesPastInt64AndZeroForText()
        Using form = ShowForm()
            Find(form, "txtLightYears").Text = "100"
            Click(form, "btnToInches")
            ' This expected value is larger than the Int64 maximum checked above, so the
            ' conversion has to go beyond Long.
            Assert.Equal("37,246,970,366,141,700,000", Text(form, "txtInches"))

            Find(form, "txtLightYears").Text = "far"
            Click(form, "btnToInches")
            Assert.Equal("0", Text(form, "txtInches"))
        End Using
    End Sub

    <Fact>
    Public Sub CompareShowsRandomValueTicksAndTheirRatio()
        Using form = ShowForm()
            Click(form, "Button1")
            ' AllowThousands allows commas but not a sign, so a negative tick count would make the
            ' parse throw.
            Dim n = Long.Parse(Text(form, "txtRandomInt32"), NumberStyles.AllowThousands)
            Dim ticksInt64 = Long.Parse(Text(form, "txtTicksInt64"), NumberStyles.AllowThousands)
            Dim ticksBigInteger = Long.Parse(Text(form, "txtTicksBigInteger"), NumberStyles.AllowThousands)
            Assert.InRange(n, 0L, Int32.MaxValue)
            Assert.True(ticksInt64 > 0 AndAlso ticksBigInteger > 0)
            ' In Visual Basic, / on two Longs gives a Double, so for example 300 / 100 is expected
            ' to show as "3".
            Assert.Equal((ticksBigInteger / ticksInt64).ToString(), Text(form, "txtDifference"))
        End Using
    End Sub

End Class
