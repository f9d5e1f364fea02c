' Stand-in for the Windows certificate dialog (System.Security's X509Certificate2UI.DisplayCertificate), which throws
' NotImplementedException under Mono. DorbeRix's Frm_HoaDon.Hien_ChuKySo calls it unqualified from namespace DorbeRix,
' so this class, in that namespace, is the one it reaches. It shows the certificate's subject, issuer, validity and
' thumbprint in a plain modal window owned by the given window.
Imports System.Drawing
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms

Namespace DorbeRix

    Public NotInheritable Class X509Certificate2UI

        Public Shared Sub DisplayCertificate(ByVal Certificate As X509Certificate2, ByVal HwndParent As IntPtr)
            Using Dialog As New Form With {.Text = "Certificate", .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                           .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(520, 230), .ShowInTaskbar = False}
                Dim Details As New TextBox With {.Multiline = True, .ReadOnly = True, .Name = "Details", .Location = New Point(12, 12), .Size = New Size(496, 170),
                    .Text = "Issued to: " & Certificate.Subject & vbCrLf & "Issued by: " & Certificate.Issuer & vbCrLf &
                            "Valid from " & Certificate.NotBefore.ToString("dd/MM/yyyy HH:mm:ss") & " to " & Certificate.NotAfter.ToString("dd/MM/yyyy HH:mm:ss") & vbCrLf &
                            "Serial number: " & Certificate.SerialNumber & vbCrLf & "Thumbprint: " & Certificate.Thumbprint}
                Dim Ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(433, 192)}
                Dialog.Controls.AddRange({Details, Ok})
                Dialog.AcceptButton = Ok
                Dialog.ShowDialog(Control.FromHandle(HwndParent))
            End Using
        End Sub

    End Class

End Namespace
