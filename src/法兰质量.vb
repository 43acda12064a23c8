' Reads twelve numeric inputs for a flange from text boxes, the last being a density. It combines
' the values returned by Vyuanzhu and Vyuantai into a net amount, scales it to a mass and writes
' it, formatted, to TextBoxFaLanZhiLiang. The copy button only reads that result box, so it copies
' whatever the box holds, whether or not a calculation has run.
Imports System.Math
Public Class 法兰质量

    Private Sub ButtonFaLanZhiLiang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFaLanZhiLiang.Click

        Try
            Dim P1, V1, V2, P2, P3, P4, fWaiJingO, fHouDuQ, fTuTaiWaiJingK, fTuTaiGaoDuf, fLuoShuanKongShun, fNeiJingB, fLuoShuanZhiJingh, fFaLanJingDaDuanWaiJingX1, fFaLanJingXiaoDuanWaiJingX2, fEachGaoDuY As Double
            Dim fMiDuP, fZhiDuanl As Double
            ' Inputs are checked in a fixed order (O, Q, K, f, X1, X2, Y, l, B, h, n, ρ). The
            ' first one that fails IsNumeric shows a message naming its letter and leaves the
            ' handler, so no result is written and the old text stays.
            If IsNumeric(TextBoxFaLanPanWaiJing.Text) = True Then
                fWaiJingO = CDbl(TextBoxFaLanPanWaiJing.Text)
            Else
                MsgBox("请检查数据O合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanPanHouDu.Text) = True Then
                fHouDuQ = CDbl(TextBoxFaLanPanHouDu.Text)
            Else
                MsgBox("请检查数据Q合法性")
                Exit Sub
            End If

            If IsNumeric(TextBoxTuTaiWaiJing.Text) = True Then
                fTuTaiWaiJingK = CDbl(TextBoxTuTaiWaiJing.Text)
            Else
                MsgBox("请检查数据K合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxTuTaiGaoDu.Text) = True Then
                fTuTaiGaoDuf = CDbl(TextBoxTuTaiGaoDu.Text)
            Else
                MsgBox("请检查数据f合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanJingDaDuanWaiJing.Text) = True Then
                fFaLanJingDaDuanWaiJingX1 = CDbl(TextBoxFaLanJingDaDuanWaiJing.Text)
            Else
                MsgBox("请检查数据X1合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanJingXiaoDuanWaiJing.Text) = True Then
                ' X2 is also used as the straight-section diameter below.
                fFaLanJingXiaoDuanWaiJingX2 = CDbl(TextBoxFaLanJingXiaoDuanWaiJing.Text)
            Else
                MsgBox("请检查数据X2合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanGaoDu.Text) = True Then
                fEachGaoDuY = CDbl(TextBoxFaLanGaoDu.Text)
            Else
                MsgBox("请检查数据Y合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanZhiDuanChangDu.Text) = True Then
                fZhiDuanl = CDbl(TextBoxFaLanZhiDuanChangDu.Text)
            Else
                MsgBox("请检查数据l合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxFaLanNeiJing.Text) = True Then
                fNeiJingB = CDbl(TextBoxFaLanNeiJing.Text)
            Else
                MsgBox("请检查数据B合法性")
                Exit Sub
            End If
            If IsNumeric(TextBoxLuoShuanKongZhiJing.Text) = True Then
                fLuoShuanZhiJingh = CDbl(TextBoxLuoShuanKongZhiJing.Text)
            Else
                MsgBox("请检查数据h合法性")
                Exit Sub
            End If

            If IsNumeric(TextBoxLuoShuanKongShu.Text) = True Then
                ' The hole count is parsed as a Double, so a fractional count such as 7.5 is
                ' accepted and scales the hole term proportionally.
                fLuoShuanKongShun = CDbl(TextBoxLuoShuanKongShu.Text)
            Else
                MsgBox("请检查数据n合法性")
                Exit Sub
            End If

            If IsNumeric(TextBoxJinShuMiDu.Text) = True Then
                fMiDuP = CDbl(TextBoxJinShuMiDu.Text)
            Else
                MsgBox("请检查数据ρ合法性")
                Exit Sub
            End If
            P1 = Vyuanzhu(fTuTaiWaiJingK, fTuTaiGaoDuf)
            V1 = Vyuanzhu(fWaiJingO, fHouDuQ)
            ' The taper height is what remains of Y after the straight length and plate thickness.
            ' For example, Y=100, l=30, Q=20 gives 50. A negative result is passed on unchanged.
            P2 = fEachGaoDuY - fZhiDuanl - fHouDuQ      '法兰颈锥高度
            V2 = Vyuantai(fFaLanJingDaDuanWaiJingX1, fFaLanJingXiaoDuanWaiJingX2, P2)
            P3 = Vyuanzhu(fFaLanJingXiaoDuanWaiJingX2, fZhiDuanl)
            ' The bore term uses height Y + f, so it spans both the hub height and the raised-face
            ' height.
            P4 = Vyuanzhu(fNeiJingB, fEachGaoDuY + fTuTaiGaoDuf)
            Dim Pbaozhao As Double
            ' One hole's term uses the plate thickness Q and is multiplied by n, so it covers all
            ' n holes at once.
            Pbaozhao = Vyuanzhu(fLuoShuanZhiJingh, fHouDuQ) * fLuoShuanKongShun

            Dim PfaLanZhiLiang As Double         '法兰质量
            ' The four added terms minus the bore and hole terms are scaled by 1e-9 and the
            ' density. For example, a net 2,000,000,000 with ρ=7.85 gives 15.7.
            PfaLanZhiLiang = ((P1 + V1 + V2 + P3) - P4 - Pbaozhao) * 0.000000001 * fMiDuP

            ' The ".##" format shows at most two decimals and no leading zero, so 0.456 displays
            ' as ".46".
            TextBoxFaLanZhiLiang.Text = Format(PfaLanZhiLiang, ".##")
        Catch ex As Exception
            ' Any error, including a failure inside Vyuanzhu or Vyuantai, is shown as the full
            ' exception text instead of a result.
            MsgBox(ex.ToString)
        End Try

    End Sub


    Private Sub ButtonClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClipboard.Click
        Try
            ' The text is copied exactly as displayed, so a value shown as ".46" is copied as
            ' ".46".
            My.Computer.Clipboard.SetText(TextBoxFaLanZhiLiang.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


End Class
