' Shows the largest Int32 and Int64 values, multiplies a parsed count by the OneLightYearInches
' BigInteger, and times repeated Int64 addition against BigInteger addition. Each handler reads
' its own text boxes and writes results back as "N0"-formatted strings.
Imports System.Numerics

Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtLargestInt32.Text = Int32.MaxValue.ToString("N0")
        txtLargestInt64.Text = Int64.MaxValue.ToString("N0")

        Dim bi1 As System.Numerics.BigInteger = 123456789
        Dim bi2 As New System.Numerics.BigInteger(123456789)

        Dim bytes() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 11, 12}
        ' The bytes are read little-endian in two's complement, and the last byte (12) has its
        ' high bit clear, so bi3 is positive.
        Dim bi3 As New System.Numerics.BigInteger(bytes)
    End Sub

    Private OneLightYearInches As System.Numerics.BigInteger = 372469703661417000

    Private Sub btnToInches_Click(sender As System.Object, e As System.EventArgs) Handles btnToInches.Click
        Dim lightYears As System.Numerics.BigInteger = 0
        ' If parsing fails, TryParse sets lightYears to zero, so the result shown is "0".
        System.Numerics.BigInteger.TryParse(txtLightYears.Text, lightYears)

        txtInches.Text = (lightYears * OneLightYearInches).ToString("N0")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Compare Int64 accumulation with BigInteger accumulation

        Dim r As New Random
        Dim n As Long = CLng(r.NextDouble() * Int32.MaxValue)
        txtRandomInt32.Text = n.ToString("N0")

        Dim acc As Int64 = 0
        Dim accBigInteger As System.Numerics.BigInteger = 0

        Dim sw1 As System.Diagnostics.Stopwatch = New System.Diagnostics.Stopwatch
        sw1.Start()
        ' This runs 500,000,001 times with n at most about 2.1e9, so acc stays below about
        ' 1.07e18, under Int64.MaxValue.
        For i As Int32 = 0 To 500000000
            acc += n
        Next
        sw1.Stop()

        If (True) Then

            Dim ticks1 As Int64 = sw1.ElapsedTicks
            txtTicksInt64.Text = ticks1.ToString("N0")

            Dim sw2 As System.Diagnostics.Stopwatch = New System.Diagnostics.Stopwatch
            sw2.Start()

            For i As Int32 = 0 To 500000000
                accBigInteger += n
            Next

            sw2.Stop()

            Dim ticks2 As Int64 = sw2.ElapsedTicks
            txtTicksBigInteger.Text = sw2.ElapsedTicks.ToString("N0")

            ' If ticks1 is zero, this Double division gives Infinity or NaN rather than throwing.
            Dim difference As Double = ticks2 / ticks1
            txtDifference.Text = difference.ToString

        End If

    End Sub

End Class
