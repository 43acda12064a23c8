Option Strict Off
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Friend WithEvents ButtonZheLiuBanXiangSuan As System.Windows.Forms.Button
    Friend WithEvents ButtonQunZuoXiangSuan As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBoxqiuhe As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label

    ''' <summary>
    ''' The grid click handler routes the clicked row by this value; anything but "设备法兰", "鞍式支座" or
    ''' "腿式支座", including Nothing, only shows an error box.
    ''' </summary>
    Dim SelectFlag As String
    '定义设备的基本信息数据表
    Dim dt筒体 As System.Data.DataTable
    ''' <summary>
    ''' Load gives each of these tables one blank row before any add. The add handlers write into
    ''' that last row and then append a new blank one, so the row count is the number of added parts
    ''' plus one.
    ''' </summary>
    Dim dt椭圆封头 As System.Data.DataTable
    Dim dt球形封头 As System.Data.DataTable
    Dim dt平封头 As System.Data.DataTable
    Dim dt锥段 As System.Data.DataTable
    Dim dt管板 As System.Data.DataTable
    Dim dt换热管 As System.Data.DataTable
    Dim dt设备法兰 As System.Data.DataTable
End Class
