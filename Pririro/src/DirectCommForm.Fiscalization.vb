' Runs fiscalization for the chosen printer: it checks the printer type, the connected serial and
' the key, then calls serializar after a Yes confirmation.
Option Explicit On

Partial Public Class DirectCommForm
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' serial is compared with Tserial right after this call, so the call must come first.
        get_serial(serial)
        If lmodelo.Tag = -1 Then
            MsgBox("Escoja el tipo de Impresora a Fiscalizar", MsgBoxStyle.Critical)
        Else
            If serial <> Tserial.Text Then
                MsgBox("El serial del equipo conectado es distinto al serial en la planilla. Por favor verifique...", MsgBoxStyle.Critical)

            Else
                ' Only model tag 1 with a non-blank RIF needs a key of at least 20 characters, so
                ' a 19-character key is rejected.
                If lmodelo.Tag = 1 And Len(clave.Text) < 20 And Trim(_rif.Text) <> "" Then
                    MsgBox("Llene correctamente el campo de la clave", MsgBoxStyle.Critical)
                Else
                    Select Case MsgBox("Está seguro de los datos que introdujo y que quiere realizar la fiscalización de la " + _
                        "impresora?" + Chr(13) + Chr(13) + "      Luego de este procedimiento no podrá hacer ninguna modificación de los datos" + Chr(13) + "                   y deberá hacerlo en un Centro de Servio Técnico," + Chr(13) + "              lo cual implicará cambio de precintos y costos adicionales", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Atención!!!")
                        Case MsgBoxResult.Yes
                            ' Panel1 stays disabled while serializar runs; answering No does
                            ' nothing.
                            Panel1.Enabled = False
                            serializar()
                            mensaje_comando = ""
                            Panel1.Enabled = True
                    End Select
                End If
            End If
        End If
    End Sub

End Class
