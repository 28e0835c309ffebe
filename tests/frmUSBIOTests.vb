Imports System.Windows.Forms
Imports usbtest
Imports Xunit

Public Class frmUSBIOTests

    ''' <summary>
    ''' Clicks a button found by its control name so the form's own handlers run; a missing name or
    ''' a non-Button control makes this throw.
    ''' </summary>
    Private Shared Sub Click(form As frmUSBIO, name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub OutputWritesBothFieldsAsHexToPorts0And1()
        Using form As New frmUSBIO
            form.Show()
            ' The text is read as hex, so "c3" should come back from port 0 as &HC3 and "7" from
            ' port 1 as 7.
            form.Controls("txtP0").Text = "c3"
            form.Controls("txtP1").Text = "7"
            Click(form, "btnOutput")
            Dim b As Byte
            USBIO.uio_inp(b, 0, 0)
            Assert.Equal(&HC3, CInt(b))
            USBIO.uio_inp(b, 1, 0)
            Assert.Equal(7, CInt(b))
        End Using
    End Sub

    <Fact>
    Public Sub InputShowsBothPortsAsTwoHexDigits()
        ' The ports are set before the form exists so Input reads known values; 9 checks padding
        ' to "09".
        USBIO.uio_out(0, &HA5, 0)
        USBIO.uio_out(1, 9, 0)
        Using form As New frmUSBIO
            form.Show()
            Click(form, "btnInput")
            Assert.Equal("A5", form.Controls("txtP0").Text)
            Assert.Equal("09", form.Controls("txtP1").Text)
        End Using
    End Sub
End Class
