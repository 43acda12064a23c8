Module ModuleJiHeFunction

    ''' <summary>
    ''' Pi to seven decimals; every area and volume below carries this precision.
    ''' </summary>
    Public Const Pi = 3.1415926
    Public Function Vchangfangti(ByVal a As Double, ByVal b As Double, ByVal h As Double) As Double
        '长方体体积
        Return a * b * h
    End Function

    Public Function Vyuanzhu(ByVal d As Double, ByVal h As Double) As Double
        '圆柱体体积
        Return Pi * ((0.5 * d) ^ 2) * h
    End Function

    Public Function Vkongxinyuanzhu(ByVal d2 As Double, ByVal d1 As Double, ByVal h As Double) As Double
        '空心圆柱体体积
        Return Pi * ((0.5 * d2) ^ 2 - (0.5 * d1) ^ 2) * h
    End Function

    Public Function Vyuantai(ByVal d2 As Double, ByVal d1 As Double, ByVal h As Double) As Double
        '圆台体积
        ' Frustum volume pi*h*(R^2+r^2+R*r)/3 with radii d/2. For example, d2=2, d1=0 and h=3 give
        ' pi, the cone case.
        Return Pi * h * ((d2 / 2) ^ 2 + (d1 / 2) ^ 2 + (d2 * d1 / 4)) / 3
    End Function

    Public Function Vqiu(ByVal d1 As Double) As Double
        '球体积
        Return 4 / 3 * Pi * (d1 / 2) ^ 3
    End Function

    Public Function Vtuoqiu(ByVal d1 As Double) As Double
        '椭球体积
        ' The semi-axes are d1/2, d1/2 and d1/4, so the depth is half the radius. For example,
        ' d1=4 gives 4/3*pi*4*1, about 16.76.
        Return 4 / 3 * Pi * ((d1 / 2) ^ 2) * (d1 / 4)
    End Function

    Public Function Schangfangti(ByVal a As Double, ByVal b As Double) As Double
        '长方体表面积
        Return a * b
    End Function

    Public Function Syuan(ByVal d As Double) As Double
        '圆表面积
        Return Pi * ((d / 2) ^ 2)
    End Function

    Public Function Syuanzhucemianji(ByVal d As Double, ByVal h As Double) As Double
        '圆柱筒面积
        Return Pi * d * h
    End Function

    Public Function Syuantaicemianji(ByVal d2 As Double, ByVal d1 As Double, ByVal h As Double) As Double
        '圆台筒面积
        ' With h as the slant length, this is the lateral area pi*(R+r)*h.
        Return Pi * (d2 / 2 + d1 / 2) * h
    End Function

    Public Function Sqiubiaomianji(ByVal d As Double) As Double
        '球表面积
        Return 4 * Pi * ((d / 2) ^ 2)
    End Function

    Public Function Sqiuguanbiaomianji(ByVal d As Double, ByVal h As Double) As Double
        '球冠表面积
        ' Cap area 2*pi*R*h, where R=d/2 is the sphere radius and h the cap height.
        Return 2 * Pi * (d / 2) * h
    End Function

    Public Function Stuoqiu(ByVal d1 As Double) As Double
        '椭球表面积
        Dim a As Double
        Dim b As Double
        Dim m As Double
        Dim n As Double
        Dim s As Double
        a = d1 / 2
        b = (d1 / 2) / 2
        ' Since b is always a/2, m is always 1/3 here.
        m = (a - b) / (a + b)
        ' Approximates the perimeter of the ellipse with semi-axes a and b. For example, d1=4
        ' gives a=2, b=1 and n about 9.69.
        n = Pi * (a + b) * (64 - 3 * (m ^ 4)) / (64 - 16 * (m ^ 2))
        s = Pi * ((n / 4) ^ 2) * 2
        Return s
    End Function


    '---------------------------------------------------------------------
    '(函数)检查输入合法性
    Public Function returndouble(ByVal str As String) As Double

        Try
            Dim x As Double
            Dim f As Integer
            ' With a "/", Val reads only the text before it, so "12/5" gives 12. On an exception
            ' the message is shown and the function returns 0.
            f = InStr(str, "/")
            If f = 0 Then
                x = CDbl(str)
            Else
                x = Val(Mid(str, 1, f - 1))
            End If
            returndouble = x
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Function


    Public Function TuoYuanFengTouRongji(ByVal Ri As Double, ByVal h As Double, ByVal h1 As Double) As Double
        '返回椭圆封头体积
        ' The h1 part counts as two thirds of a cylinder of radius Ri, and the h part as a full
        ' cylinder. For example, Ri=1, h1=0.5 and h=0.025 give about 1.13.
        Return Pi * Ri ^ 2 * (2 / 3 * h1 + h)
    End Function
End Module
