''' <summary>
''' Records customer complaints as HS21 rows and keeps one summary row for HS21 in the Control
''' table. The captions of Button1 and BtnCancelar are the form's only mode state: "&amp;Nueva
''' Queja" clears and enables the inputs for a new entry, and "&amp;Guardar" saves it. Saving adds
''' the HS21 row, persists and reloads it, and then NuevoControl replaces the Control summary, which
''' is persisted and reloaded in turn. Enter in the date and client fields moves focus forward, and
''' the date field refuses text that is not a date.
''' </summary>
Public Class FrmHS21

    Private Sub FrmHS21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
        'FUNCIONES ANADIDAS POR MI
        Me.MEFECHA.ValidatingType = GetType(System.DateTime)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date()
    End Sub


#Region "Validaciones"

    'MANEJO DE FECHA EN MaskBOX
    Private Sub MEFECHA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MEFECHA.KeyPress
        ' Enter arrives as character code 13, which equals Keys.Enter, so this comparison detects
        ' it.
        If Asc(e.KeyChar) = Keys.Enter Then
            Me.TxCliente.Focus()
        End If
    End Sub

    Private Sub MeFecha_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEFECHA.Validating
        ' Text that does not parse as a date is refused (Mono's MaskedTextBox lacks ValidateText); cancelling keeps
        ' focus in the field.
        If Not IsDate(Me.MEFECHA.Text) Then
            System.Windows.Forms.MessageBox.Show("Fecha incorrecta", "HACCP - LanlaLin", _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Asterisk)
            e.Cancel = True
        End If
    End Sub

    Private Sub TxCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxCliente.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TxOB.Focus()
        End If
    End Sub

#End Region

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' The caption shows the mode. "&Cerrar" means no entry is open, so the form closes after
        ' re-enabling and focusing FrmIngInforme; any other caption cancels the open entry.
        If BtnCancelar.Text = ("&Cerrar") Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        Else
            BtnCancelar.Text = "&Cerrar"
            ' Reloading both tables and disabling the inputs drops the unsaved entry and returns
            ' the form to view mode.
            Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.Button1.Text = "&Nueva Queja"
            Me.MEFECHA.Enabled = False
            Me.TxOB.Enabled = False
            Me.TxCliente.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = ("&Nueva Queja") Then
            Button1.Text = "&Guardar"
            MEFECHA.Text = ""
            TxOB.Text = ""
            TxCliente.Text = ""
            MEFECHA.Enabled = True
            MEFECHA.Focus()
            TxOB.Enabled = True
            TxCliente.Enabled = True
            BtnCancelar.Text = "&Cancelar"
            'HAGO QUE APAREZCA LA FECHA ACTUAL POR DEFECTO
            MEFECHA.Text = Date.Today.Date()
        Else
            'COMPRUEBO QUE HAY COMENTARIO
            If Trim(TxOB.Text) = "" Then
                MsgBox("Falta llenar la respectiva queja", vbInformation, "HACCP - LanlaLin")
                Exit Sub
            End If
            ' A blank client is stored as "Anonimo" and a blank date as today, so only the
            ' complaint text is required.
            If Trim(TxCliente.Text) = "" Then TxCliente.Text = "Anonimo"
            If Trim(MEFECHA.Text) = "" Then MEFECHA.Text = Date.Today.Date()
            Button1.Text = "&Nueva Queja"
            Dim nuevoregistro As APPCCDataSet1.HS21Row
            nuevoregistro = Me.APPCCDataSet.HS21.NewHS21Row
            nuevoregistro.Codigo = "HS21"
            nuevoregistro.Cliente = TxCliente.Text
            nuevoregistro.Observación = TxOB.Text
            nuevoregistro.MC = ""
            nuevoregistro.Visado = 0
            nuevoregistro.Hora = MEFECHA.Text
            Me.APPCCDataSet.HS21.Rows.Add(nuevoregistro)
            ' The new row is persisted and reloaded before NuevoControl runs, so the count there
            ' includes it. It is saved with an empty MC, so it counts as not yet visaed.
            Me.HS21TableAdapter.Update(Me.APPCCDataSet.HS21)
            Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
            NuevoControl()
            ' NuevoControl only adds the summary row to the local table; this Update writes it to
            ' the database.
            Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            BtnCancelar.Text = "&Cerrar"
            'DESHABILITO
            Me.MEFECHA.Enabled = False
            Me.TxOB.Enabled = False
            Me.TxCliente.Enabled = False
            'REFRESCO LA CONSULTA
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
        End If
    End Sub

    Private Sub NuevoControl()
        'se elimina el registro que existe
        For j As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Rows loaded by Fill are only marked deleted, so the row count and indexes stay valid
            ' while looping.
            If Me.APPCCDataSet.Control.Rows(j).Item("Codigo") = "HS21" Then
                Me.APPCCDataSet.Control.Rows(j).Delete()
            End If
        Next
        ' The deletions are committed before reloading, so the reloaded table has no HS21 summary
        ' when the new one is added.
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        'creamos un registro
        Dim nuevoregistro As APPCCDataSet1.ControlRow
        nuevoregistro = Me.APPCCDataSet.Control.NewControlRow
        nuevoregistro.Codigo = "HS21"
        nuevoregistro.Informe = "HS - AP - 21"
        Dim cont As Integer = 0
        Dim satisfactorio As Boolean = True
        For i As Integer = 0 To Me.APPCCDataSet.HS21.Rows.Count - 1
            ' Each HS21 row whose MC is blank counts as not yet visaed, and any such row makes the
            ' summary unsatisfactory. For example, 3 blank rows give "Hay 3 sin visar".
            If Trim(Me.APPCCDataSet.HS21.Rows(i).Item("MC").ToString) = "" Then
                satisfactorio = False
                cont = cont + 1
            End If
        Next
        nuevoregistro.Satisfactorio = satisfactorio
        nuevoregistro.Responsable = ResponsableLogin
        nuevoregistro.Fecha = Date.Today.Date
        ' The pending task falls 15 days after today, so day 1 gives day 16.
        nuevoregistro.TareaPendiente = DateAdd("d", 15, Date.Today.Date)
        nuevoregistro.MedidaCorrectiva = "Hay " & cont & " sin visar"
        Me.APPCCDataSet.Control.Rows.Add(nuevoregistro)
    End Sub

End Class
