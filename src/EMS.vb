''' <summary>
''' Reads shore-station and science-node records (date, time, voltage, current) from fixed text
''' files into shared module-level arrays, and formats those arrays into the main form's text boxes.
''' SaveData fills the arrays and sets SSSize or SNSize, which ShowData then uses as its last index,
''' so SaveData must run first for the same X. Both functions use file number 1, so their reads must
''' not overlap. The module also computes a voltage-to-current ratio and a weighted least-squares
''' state estimate.
''' </summary>
Module EMS

    Public Function ShowData(ByRef X As Integer, ByRef y As Integer)
        Dim Ctr As Short
        Dim ln As Object = vbCrLf
        Dim ricahrd As String
        ricahrd = ricahrd + ln
        Dim fillingspace As String
        ' Five spaces separate date, time and voltage; fifteen spaces separate voltage from
        ' current.
        fillingspace = Space(5)

        If X = 1 Then
            ricahrd = "Shore Station data"
            ricahrd = ricahrd + vbCrLf
            ricahrd = ricahrd + "Date              Time                    Voltage                 Current"
            ricahrd = ricahrd + vbCrLf
            ' The loop runs to SSSize inclusive, because SaveData stores the last filled index
            ' there rather than the count.
            For Ctr = 0 To SSSize
                ricahrd = ricahrd + SSDate(Ctr)
                ricahrd = ricahrd + fillingspace
                ricahrd = ricahrd + SSTime(Ctr)
                ricahrd = ricahrd + fillingspace
                ricahrd = ricahrd + Str(SSV(Ctr))
                ricahrd = ricahrd + Space(15)
                ricahrd = ricahrd + Str(SSI(Ctr))
                ricahrd = ricahrd + vbCrLf
            Next
            ' The box's whole text is replaced, so only the newest table is shown.
            PMACSmain.DefInstance.ShoreData.Text = ricahrd

        ElseIf X = 2 Then
            ricahrd = "Science Node data"
            ricahrd = ricahrd + vbCrLf
            ricahrd = ricahrd + "Date              Time                    Voltage                 Current"
            ricahrd = ricahrd + vbCrLf
            For Ctr = 0 To SNSize
                ricahrd = ricahrd + SNDate(Ctr)
                ricahrd = ricahrd + fillingspace
                ricahrd = ricahrd + SNTime(Ctr)
                ricahrd = ricahrd + fillingspace
                ricahrd = ricahrd + Str(SNV(Ctr))
                ricahrd = ricahrd + Space(15)
                ricahrd = ricahrd + Str(SNI(Ctr))
                ricahrd = ricahrd + vbCrLf
            Next
            PMACSmain.DefInstance.SciData.Text = ricahrd

        ElseIf X = 3 Then
            'Show the log file for state estimation
            '******************************************************************************
            FileOpen(1, "C:\MARS PMACS 03_29_05\StateEstimationLog.txt", OpenMode.Input)
            ' Each line is added with a leading line break, and only when y is 3, so other y
            ' values read the file without showing it.
            Do While Not EOF(1)
                ricahrd = LineInput(1)
                If y = 3 Then
                    ' Text is added to what the box already holds, so each call repeats the log
                    ' below the earlier copy.
                    PMACSmain.DefInstance.SELog.Text = PMACSmain.DefInstance.SELog.Text + ln + ricahrd
                End If
            Loop
            '******************************************************************************
            FileClose(1)

        End If

    End Function

    Public Function SaveData(ByRef X As Integer)

        Dim x1 As String
        Dim counter As Integer = 0

        ' Finally closes file 1 even when a read throws, but there is no Catch, so the exception
        ' still reaches the caller.
        Try
        If X = 1 Then

            '***************************************
            FileOpen(1, "C:\MARS PMACS 03_29_05\ShoreData.txt", OpenMode.Input)

            Do While Not EOF(1)
                ' The first three passes skip header lines. Each later pass reads one record of
                ' four fields into index counter - 3, starting at 0.
                If counter < 3 Then
                    x1 = LineInput(1)
                ElseIf (counter >= 3) Then

                    Input(1, SSDate(counter - 3))
                    Input(1, SSTime(counter - 3))
                    Input(1, SSV(counter - 3))
                    Input(1, SSI(counter - 3))

                    ' Shore is overwritten on every record, so after the loop it holds the last
                    ' one.
                    Shore.ShoreDate = SSDate(counter - 3)
                    Shore.ShoreTime = SSTime(counter - 3)
                    Shore.ShoreVoltage = SSV(counter - 3)
                    Shore.ShoreCurrent = SSI(counter - 3)
                End If
                counter = counter + 1
            Loop

            ' With 3 header lines and 5 records, counter ends at 8 and SSSize is 4, which is the
            ' last index.
            SSSize = counter - 4
            '***************************************

        ElseIf X = 2 Then
            '----------------------------------------------------------------
            FileOpen(1, "C:\MARS PMACS 03_29_05\SciData.txt", OpenMode.Input)

            Do While Not EOF(1)
                If counter < 3 Then
                    x1 = LineInput(1)
                ElseIf (counter >= 3) Then

                    Input(1, SNDate(counter - 3))
                    Input(1, SNTime(counter - 3))
                    Input(1, SNV(counter - 3))
                    Input(1, SNI(counter - 3))

                    Science.Scidate = SNDate(counter - 3)
                    Science.SciTime = SNTime(counter - 3)
                    Science.SciVoltage = SNV(counter - 3)
                    Science.SciCurrent = SNI(counter - 3)
                End If
                counter = counter + 1
            Loop
            '------------------------------------------------------------------------------------------------

            SNSize = counter - 4
        End If

        Finally
            FileClose(1)
        End Try
        Exit Function

    End Function

    Public Function TopologyID(ByRef Shore As DataStructures.ShoreStation, ByRef Science As DataStructures.ScienceNode)
        ' This function returns at once and changes nothing.
        Exit Function
    End Function

    Public Function FaultLocation(ByRef Shore As DataStructures.ShoreStation) As Double
        Dim R As Double
        ' Both operands are converted to Double, so zero current gives Infinity or NaN rather than
        ' an exception.
        R = Shore.ShoreVoltage / Shore.ShoreCurrent
        Return R
    End Function

    '------------------------------------------------------------------------------------------------
    'State estimation
    Public Function StateEstimation(ByVal shV As Double, ByVal shI As Double, ByVal sciV As Double)
        Dim i, j As Integer
        Dim x(,), y(,), z(2, 2), w(,), a(,), temp(,) As Double
        'Note the State Equation is:

        '	  |Vsc   |		|0     Rl		1|
        'x =   |Isc   |	   y =	|0   1		0|  x	(input z is the measurement_noise (in Volts and Amps) (going up the chain)
        '	  |Vsh   |		|1    -Rl		0|					 |
        '									 |x] = 	  z		

        'y = |E_sh|
        '    |I_sh|
        '    |E_sc|

        'Create the H Matrix = |0 Rl 1; 0 1 0; 1 -Rl 0| 
        H(0, 0) = 0
        ' H maps the state (Vsc, Isc, Vsh) onto the measurements (shV, shI, sciV). Its determinant
        ' is -1 for any RL, so it is always invertible.
        H(0, 1) = RL
        H(0, 2) = 1

        H(1, 0) = 0
        H(1, 1) = 1
        H(1, 2) = 0

        H(2, 0) = 1
        H(2, 1) = -RL
        H(2, 2) = 0

        'Create the R Matrix = [1 0 0; 0 1 0; 0 0 1]
        For i = 0 To 2
            ' R is the identity, so every measurement gets equal weight.
            For j = 0 To 2
                If i = j Then
                    R(i, j) = 1
                Else
                    R(i, j) = 0
                End If
            Next j
        Next i

        'Reform the measurement vector, z 
        'Note: zero last two terms of vector

        'z = |shV|
        '	 |shI|
        '	 |sciV|
        z(0, 0) = shV
        ' Only column 0 carries data. The zero columns give zero columns in x_est.
        z(0, 1) = 0
        z(0, 2) = 0

        z(1, 0) = shI
        z(1, 1) = 0
        z(1, 2) = 0

        z(2, 0) = sciV
        z(2, 1) = 0
        z(2, 2) = 0

        'Solve for the x_est
        temp = Transpose(H)
        ' These steps compute (Hᵀ R⁻¹ H)⁻¹ Hᵀ R⁻¹ z. Because H is square and invertible, this
        ' equals H⁻¹ z.
        y = Inv(R)
        x = Multiply(temp, y)
        w = Multiply(x, H)
        a = Inv(w)
        x = Multiply(a, temp)
        y = Multiply(x, y)
        ' The result is left in x_est instead of being returned. For example, with RL=2, shV=10,
        ' shI=1 and sciV=7, column 0 is (9, 1, 8).
        x_est = Multiply(y, z)

    End Function

End Module
