''' <summary>
''' Holds helpers for the forms: closing MDI children, snapping a design temperature to tabulated
''' steps, linear interpolation, text-box checks, pressure and wall-thickness calculations, tooltips
''' and splitting at "!". The thickness functions fit together: CalculationPressure gives a pressure
''' Pc, CalculatedThickness turns it into a required thickness, and NormalThicknessCal rounds that
''' up with the two allowances. The two temperature functions return the step at or above and at or
''' below the same temperature. ChaZhi interpolates between any two points.
''' </summary>
Module ModuleSubAndFunction
    Public Sub CloseChildForm()

        Dim Cform As Form
        ' Each MDI child of 主窗体 is disposed, so reopening one needs a new form instance.
        For Each Cform In 主窗体.MdiChildren
            Cform.Dispose()
        Next
    End Sub



    ''' <summary>
    ''' Rounds up to the next step. The steps are 20, then every 50 up to 400, then every 25 up to
    ''' 700, and an exact step maps to itself; for example 130 gives T150, 150 gives T150 and -10
    ''' gives T20. Anything above 700, or NaN, falls to the else branch.
    ''' </summary>
    Public Function GetUpTemperatureBound(ByVal DesignTemperature As Double) As String
        If DesignTemperature < 20 Or DesignTemperature = 20 Then
            Return "T20"
        ElseIf DesignTemperature > 20 And DesignTemperature < 100 Then
            Return "T100"
        ElseIf DesignTemperature = 100 Then
            Return "T100"
        ElseIf DesignTemperature > 100 And DesignTemperature < 150 Then
            Return "T150"
        ElseIf DesignTemperature = 150 Then
            Return "T150"
        ElseIf DesignTemperature > 150 And DesignTemperature < 200 Then
            Return "T200"
        ElseIf DesignTemperature = 200 Then
            Return "T200"
        ElseIf DesignTemperature > 200 And DesignTemperature < 250 Then
            Return "T250"
        ElseIf DesignTemperature = 250 Then
            Return "T250"
        ElseIf DesignTemperature > 250 And DesignTemperature < 300 Then
            Return "T300"
        ElseIf DesignTemperature = 300 Then
            Return "T300"
        ElseIf DesignTemperature > 300 And DesignTemperature < 350 Then
            Return "T350"
        ElseIf DesignTemperature = 350 Then
            Return "T350"
        ElseIf DesignTemperature > 350 And DesignTemperature < 400 Then
            Return "T400"
        ElseIf DesignTemperature = 400 Then
            Return "T400"
        ElseIf DesignTemperature > 400 And DesignTemperature < 425 Then
            Return "T425"
        ElseIf DesignTemperature = 425 Then
            Return "T425"
        ElseIf DesignTemperature > 425 And DesignTemperature < 450 Then
            Return "T450"
        ElseIf DesignTemperature = 450 Then
            Return "T450"
        ElseIf DesignTemperature > 450 And DesignTemperature < 475 Then
            Return "T475"
        ElseIf DesignTemperature = 475 Then
            Return "T475"
        ElseIf DesignTemperature > 475 And DesignTemperature < 500 Then
            Return "T500"
        ElseIf DesignTemperature = 500 Then
            Return "T500"
        ElseIf DesignTemperature > 500 And DesignTemperature < 525 Then
            Return "T525"
        ElseIf DesignTemperature = 525 Then
            Return "T525"
        ElseIf DesignTemperature > 525 And DesignTemperature < 550 Then
            Return "T550"
        ElseIf DesignTemperature = 550 Then
            Return "T550"
        ElseIf DesignTemperature > 550 And DesignTemperature < 575 Then
            Return "T575"
        ElseIf DesignTemperature = 575 Then
            Return "T575"
        ElseIf DesignTemperature > 575 And DesignTemperature < 600 Then
            Return "T600"
        ElseIf DesignTemperature = 600 Then
            Return "T600"
        ElseIf DesignTemperature > 600 And DesignTemperature < 625 Then
            Return "T625"
        ElseIf DesignTemperature = 625 Then
            Return "T625"
        ElseIf DesignTemperature > 625 And DesignTemperature < 650 Then
            Return "T650"
        ElseIf DesignTemperature = 650 Then
            Return "T650"
        ElseIf DesignTemperature > 650 And DesignTemperature < 675 Then
            Return "T675"
        ElseIf DesignTemperature = 675 Then
            Return "T675"
        ElseIf DesignTemperature > 675 And DesignTemperature < 700 Then
            Return "T700"
        ElseIf DesignTemperature = 700 Then
            Return "T700"
        Else
            Return "温度超限"
        End If

    End Function
    ''' <summary>
    ''' Rounds down to the step at or below the temperature; for example 130 gives T100 and 150
    ''' gives T150. Everything below 100 gives T20, so for 20 or less both functions agree. Above
    ''' 700 gives the same out-of-range text as the other function.
    ''' </summary>
    Public Function GetDownTemperatureBound(ByVal DesignTemperature As Double) As String
        If DesignTemperature < 20 Or DesignTemperature = 20 Then
            Return "T20"
        ElseIf DesignTemperature > 20 And DesignTemperature < 100 Then
            Return "T20"
        ElseIf DesignTemperature = 100 Then
            Return "T100"
        ElseIf DesignTemperature > 100 And DesignTemperature < 150 Then
            Return "T100"
        ElseIf DesignTemperature = 150 Then
            Return "T150"
        ElseIf DesignTemperature > 150 And DesignTemperature < 200 Then
            Return "T150"
        ElseIf DesignTemperature = 200 Then
            Return "T200"
        ElseIf DesignTemperature > 200 And DesignTemperature < 250 Then
            Return "T200"
        ElseIf DesignTemperature = 250 Then
            Return "T250"
        ElseIf DesignTemperature > 250 And DesignTemperature < 300 Then
            Return "T250"
        ElseIf DesignTemperature = 300 Then
            Return "T300"
        ElseIf DesignTemperature > 300 And DesignTemperature < 350 Then
            Return "T300"
        ElseIf DesignTemperature = 350 Then
            Return "T350"
        ElseIf DesignTemperature > 350 And DesignTemperature < 400 Then
            Return "T350"
        ElseIf DesignTemperature = 400 Then
            Return "T400"
        ElseIf DesignTemperature > 400 And DesignTemperature < 425 Then
            Return "T400"
        ElseIf DesignTemperature = 425 Then
            Return "T425"
        ElseIf DesignTemperature > 425 And DesignTemperature < 450 Then
            Return "T425"
        ElseIf DesignTemperature = 450 Then
            Return "T450"
        ElseIf DesignTemperature > 450 And DesignTemperature < 475 Then
            Return "T450"
        ElseIf DesignTemperature = 475 Then
            Return "T475"
        ElseIf DesignTemperature > 475 And DesignTemperature < 500 Then
            Return "T475"
        ElseIf DesignTemperature = 500 Then
            Return "T500"
        ElseIf DesignTemperature > 500 And DesignTemperature < 525 Then
            Return "T500"
        ElseIf DesignTemperature = 525 Then
            Return "T525"
        ElseIf DesignTemperature > 525 And DesignTemperature < 550 Then
            Return "T525"
        ElseIf DesignTemperature = 550 Then
            Return "T550"
        ElseIf DesignTemperature > 550 And DesignTemperature < 575 Then
            Return "T550"
        ElseIf DesignTemperature = 575 Then
            Return "T575"
        ElseIf DesignTemperature > 575 And DesignTemperature < 600 Then
            Return "T575"
        ElseIf DesignTemperature = 600 Then
            Return "T600"
        ElseIf DesignTemperature > 600 And DesignTemperature < 625 Then
            Return "T600"
        ElseIf DesignTemperature = 625 Then
            Return "T625"
        ElseIf DesignTemperature > 625 And DesignTemperature < 650 Then
            Return "T625"
        ElseIf DesignTemperature = 650 Then
            Return "T650"
        ElseIf DesignTemperature > 650 And DesignTemperature < 675 Then
            Return "T650"
        ElseIf DesignTemperature = 675 Then
            Return "T675"
        ElseIf DesignTemperature > 675 And DesignTemperature < 700 Then
            Return "T675"
        ElseIf DesignTemperature = 700 Then
            Return "T700"
        Else
            Return "温度超限"
        End If

    End Function
    Public Function IsBetweenNum1AndNum2(ByVal num1 As Double, ByVal num2 As Double, ByVal num As Double) As Boolean
        ' The interval is open at num1 and closed at num2; with 100 and 150, the value 150 gives
        ' True and 100 gives False.
        If num > num1 And num <= num2 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function ChaZhi(ByVal x1 As Double, ByVal x2 As Double, ByVal y1 As Double, ByVal y2 As Double, ByVal x As Double) As Double
        Dim y As Double
        ' Equal x values would divide by zero, so the first y is returned.
        If x1 = x2 Then
            Return y1
        End If
        y = y1 + (y2 - y1) / (x2 - x1) * (x - x1)
        ' Format turns y into a string with at most two decimals, which is then converted back to
        ' Double. For example, the points (100, 137) and (150, 130) at x=130 give 137 - 0.14*30 =
        ' 132.8.
        Return Format(y, ".##")

    End Function

    ''' <summary>
    ''' Callers always get text: the trimmed number, or "0" for blank or non-numeric input. Only
    ''' non-numeric input shows a message.
    ''' </summary>
    Public Function CheckDataInTextBox(ByVal txtbox As TextBox) As String
        If Trim(txtbox.Text) = "" Then
            Return "0"
        End If
        If IsNumeric(Trim(txtbox.Text)) Then
            Return Trim(txtbox.Text)
        Else
            MsgBox("请检查数据合法性！")
            Return "0"
        End If

    End Function

    ''' <summary>
    ''' Static liquid pressure is added only when it is at least 5% of design pressure; with 1.0, a
    ''' value of 0.04 returns 1.0, but 0.06 returns 1.06. The return type is undeclared, so the
    ''' Double comes back as Object.
    ''' </summary>
    Public Function CalculationPressure(ByVal DesignPressure As Double, ByVal LiquidStaticPressure As Double)
        If LiquidStaticPressure / DesignPressure < 0.05 Then
            Return DesignPressure
        Else
            Return DesignPressure + LiquidStaticPressure
        End If
    End Function

    Public Function CalculatedThickness(ByVal Pc As Double, ByVal Di As Double, ByVal SigmaT As Double, ByVal Phi As Double) As Double
        ' For example, Pc=1.0, Di=1000, SigmaT=170 and Phi=0.85 give 1000/(289-1), about 3.47.
        ' When Pc equals 2*SigmaT*Phi the denominator is zero.
        Return Pc * Di / (2 * SigmaT * Phi - Pc)
    End Function

    ''' <summary>
    ''' The parameters are untyped, so the arithmetic runs on Object values.
    ''' </summary>
    Public Function NormalThicknessCal(ByVal CalculatedThickness, ByVal C1, ByVal C2) As Integer
        Dim Sn As Integer
        ' C1 is left out when it is under 0.25 and under 6% of the total. With 3.47, C1=0.2 and
        ' C2=1 that share is 0.2/4.67, about 0.043, so Sn = Int(4.47)+1 = 5.
        If (C1 < 0.25) And ((C1 / (CalculatedThickness + C1 + C2)) < 0.06) Then
            ' Int plus one always rounds up, even for a whole number: 4.0 gives 5.
            Sn = Int(CalculatedThickness + C2) + 1
        Else
            Sn = Int(CalculatedThickness + C1 + C2) + 1
        End If
        ' An odd result is raised to the next even number, so 5 becomes 6.
        If Sn Mod 2 = 1 Then
            Sn = Sn + 1
        End If
        Return Sn
    End Function

    Public Function GangBanFuPianCha(ByVal SteelPlateName As String, ByVal Thickness As Double) As Double
        ' The value is 0.3 for any plate name and thickness.
        Return 0.3
    End Function

    ''' <summary>
    ''' The tooltip waits 1 s before showing, stays 5 s and takes 0.5 s to move to another control.
    ''' ShowAlways makes it appear even when the form is not active. The three subs below differ
    ''' only in the control type.
    ''' </summary>
    Public Sub ButtonToolTip(ByVal ButtonName As Button, ByVal ToolTipText As String)
        Dim ToolTip1 As New ToolTip
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(ButtonName, ToolTipText)
    End Sub

    Public Sub TextBoxToolTip(ByVal TextBoxName As TextBox, ByVal ToolTipText As String)
        Dim ToolTip1 As New ToolTip
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(TextBoxName, ToolTipText)
    End Sub

    Public Sub ComboBoxToolTip(ByVal ComboBoxName As ComboBox, ByVal ToolTipText As String)
        Dim ToolTip1 As New ToolTip
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(ComboBoxName, ToolTipText)
    End Sub

    Public Sub PictureBoxToolTip(ByVal PictureBoxName As PictureBox, ByVal ToolTipText As String)
        Dim ToolTip1 As New ToolTip
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(PictureBoxName, ToolTipText)
    End Sub

    Public Function returnForeStringDivedBy(ByVal str As String) As String
        Dim y As String
        Dim f As Integer
        ' Only the first "!" counts; "Q235!10" gives "Q235", and a string without "!" is returned
        ' whole.
        f = InStr(str, "!")
        If f = 0 Then
            y = str
        Else
            y = (Mid(str, 1, f - 1))
        End If
        Return y
    End Function

    Public Function returnBackStringDivedBy(ByVal str As String) As String
        Dim y As String
        Dim c, f As Integer
        f = InStr(str, "!")
        c = Len(str)
        If f = 0 Then
            y = str
        Else
            ' A length of Len(str) reaches past the end, so Mid returns the rest of the string;
            ' "Q235!10" gives "10" and "abc!" gives an empty string.
            y = (Mid(str, f + 1, c))
        End If
        Return y
    End Function


End Module
