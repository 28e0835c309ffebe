' Writes the two hex text boxes to ports 0 and 1, and reads both ports back into the same boxes.
Option Explicit On 

Imports System
Public Class frmUSBIO

    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmUSBIO)
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub btnOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutput.Click
        Dim p(1) As Integer
        ' Prefixing &h makes Val parse the text as hex, so "1F" gives 31.
        p(0) = CInt(Val("&h" & txtP0.Text))
        p(1) = CInt(Val("&h" & txtP1.Text))
        Dim i As Integer
        i = Usbio.uio_out(0, p(0), 0)
        i = Usbio.uio_out(1, p(1), 0)
    End Sub

    Private Sub btnInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput.Click
        Dim b(1) As Integer

        Dim i As Integer
        ' b(0) is an Integer but the parameter is ByRef Byte; with Option Strict off, VB converts
        ' it and copies it back after the call.
        i = Usbio.uio_inp(b(0), 0, 0)
        i = Usbio.uio_inp(b(1), 1, 0)
        txtP0.Text = Hex(b(0)).PadLeft(2, "0"c)
        txtP1.Text = Hex(b(1)).PadLeft(2, "0"c)
    End Sub
End Class
