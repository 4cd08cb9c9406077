''' <summary>
''' Records a daily calibration entry for one piece of equipment, with BtnNuevo's caption serving as
''' the mode switch between unlocking the inputs and saving them. On save, Codigoinforme builds the
''' day's key CodigoU and finds the matching report in Informes. If no report matches, FrmDias is
''' opened and nothing is written. Otherwise NuevasFilas replaces the Calib row for that key, and
''' NuevoControl replaces the Control row, marks older rows of the same report as Pasado and
''' schedules the next task x days ahead, after which both tables are saved and reloaded.
''' </summary>
Public Class FrmCalib
    ''' <summary>
    ''' Day interval read from column 2 of the matched Informes row and added to today for
    ''' TareaPendiente. For example, Val("30") schedules the task 30 days out, and text that Val
    ''' cannot read gives 0, which schedules it for today.
    ''' </summary>
    Dim x As Double
    ''' <summary>
    ''' Flag set by Codigoinforme: 1 when a report name matched, 0 otherwise.
    ''' </summary>
    Dim y As Integer
    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            TextBox1.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            Button1.Enabled = True
            Button2.Enabled = True
            TextBox1.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox1.Focus()
        Else
            If Trim(TextBox1.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            If Trim(TextBox1.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            If Trim(TextBox3.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            If Trim(TextBox4.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            If Trim(ComboBox1.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            If Trim(ComboBox2.Text) = "" Then
                MsgBox("Se debe llenar todos los cuadros", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            ' Must run before the y test and before NuevasFilas and NuevoControl, because it sets
            ' CodigoU, CodIn and x, which they all use.
            Call Codigoinforme()
            If y = 0 Then
                ' With no matching report, this form is disabled and FrmDias takes over, while the
                ' typed values and the Guardar mode stay as they are.
                Enabled = False
                FrmDias.Show()
                FrmDias.Focus()
                Exit Sub
            Else
                BtnNuevo.Text = "&Nuevo Registro"
                BtnCancelar.Text = "&Cerrar"
                TextBox1.Enabled = False
                TextBox3.Enabled = False
                TextBox4.Enabled = False
                ComboBox1.Enabled = False
                ComboBox2.Enabled = False
                Button1.Enabled = False
                Button2.Enabled = False
                Dim K As MsgBoxResult
                ' A Control row with the same CodigoU means this equipment was already recorded
                ' today. Answering anything but Yes leaves without saving, and the inputs are
                ' already locked at that point.
                For i1 = 0 To APPCCDataSet.Control.Rows.Count - 1
                    If APPCCDataSet.Control.Rows(i1)("Codigo") = CodigoU Then
                        K = MsgBox("Existe ya un registro, registrado hoy, de" & vbCrLf & "  calibración de este equipo. ¿Desea reemplazarlo?", vbYesNo + vbQuestion, "HACCP - LanlaLin")
                        If K <> vbYes Then
                            Exit Sub
                        End If
                    End If
                Next
                ' Both helpers run before the saves below, and NuevoControl also commits its own
                ' deletions and Pasado flags. The final Fill refreshes the Consulta view on
                ' FrmAPPCC.
                Call NuevasFilas()
                Call NuevoControl()
                ControlTableAdapter.Update(APPCCDataSet.Control)
                ControlTableAdapter.Fill(APPCCDataSet.Control)
                CalibTableAdapter.Update(APPCCDataSet.Calib)
                CalibTableAdapter.Fill(APPCCDataSet.Calib)
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            End If
        End If
    End Sub
    Private Sub NuevoControl()
        Dim NCtrl As APPCCDataSet1.ControlRow
        ' Today's row for this key is marked deleted, then Update commits the deletion and Fill
        ' reloads, so the replacement row does not sit beside the old one.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        ' Every remaining row of the same report is flagged Pasado, so only the row added below
        ' stays current.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i)("Informe").ToString = CodIn Then
                APPCCDataSet.Control.Rows(i)("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        ' The new row is only added to the table here; the caller's ControlTableAdapter.Update
        ' writes it.
        NCtrl = APPCCDataSet.Control.NewControlRow
        NCtrl.Codigo = CodigoU
        NCtrl.Informe = CodIn
        NCtrl.Satisfactorio = True
        NCtrl.Visado = True
        NCtrl.Responsable = ResponsableLogin
        NCtrl.Fecha = Today.Date
        NCtrl.TareaPendiente = DateAdd("d", x, Today.Date)
        NCtrl.MedidaCorrectiva = ""
        APPCCDataSet.Control.Rows.Add(NCtrl)
    End Sub
    Private Sub NuevasFilas()
        Dim newrow As APPCCDataSet1.CalibRow
        For i = 0 To APPCCDataSet.Calib.Rows.Count - 1
            ' Column 1 of Calib is compared with the key, and the matching row is removed and
            ' committed before the replacement is built.
            If APPCCDataSet.Calib.Rows(i)(1).ToString = CodigoU Then
                APPCCDataSet.Calib.Rows(i).Delete()
            End If
        Next
        CalibTableAdapter.Update(APPCCDataSet.Calib)
        CalibTableAdapter.Fill(APPCCDataSet.Calib)
        newrow = APPCCDataSet.Calib.NewCalibRow
        newrow.Codigo = CodigoU
        newrow.Empresa = ComboBox2.Text
        newrow.Hora = TextBox1.Text
        newrow.Equipo = ComboBox1.Text
        newrow.Fecha = Today.Date
        newrow.Metodo = TextBox3.Text
        newrow.Observaciones = TextBox4.Text
        APPCCDataSet.Calib.Rows.Add(newrow)
    End Sub
    Private Sub Codigoinforme()
        y = 0
        ' The key joins today's date text, the equipment name's length and characters 12 to 16 of
        ' the name. For example, "Termometro digital A" gives the date followed by "20digit". Mid
        ' returns "" when the name is shorter than 12 characters.
        CodigoU = Today.Date & Len(ComboBox1.Text) & Mid(ComboBox1.Text, 12, 5)
        InformeU = "Calibración de Equipos y/o Instrumentos: " & ComboBox1.Text
        For i = 0 To APPCCDataSet.Informes.Rows.Count - 1
            ' Column 0 is compared with the upper-cased report name. If several rows match, the
            ' last one sets CodIn and x.
            If APPCCDataSet.Informes.Rows(i)(0).ToString = UCase(InformeU) Then
                y = 1
                CodIn = APPCCDataSet.Informes.Rows(i)("Codigo").ToString
                x = Val(APPCCDataSet.Informes.Rows(i)(2).ToString)
            End If
        Next
    End Sub
    Private Sub FrmCalib_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Datos feeds both combo boxes through column T: "I" rows list equipment and "U" rows list
        ' companies.
        Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
        Me.InformesTableAdapter.Fill(Me.APPCCDataSet.Informes)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.CalibTableAdapter.Fill(Me.APPCCDataSet.Calib)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Today.Date
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        For i1 = 0 To APPCCDataSet.Datos.Rows.Count - 1
            If APPCCDataSet.Datos.Rows(i1)("T") = "I" Then
                ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(i1)("N").ToString)
            End If
            If APPCCDataSet.Datos.Rows(i1)("T") = "U" Then
                ComboBox2.Items.Add(APPCCDataSet.Datos.Rows(i1)("N").ToString)
            End If
        Next
        ' An empty placeholder keeps Items(0) valid when Datos has no rows of that type.
        If ComboBox1.Items.Count = 0 Then
            ComboBox1.Items.Add("")
        End If
        If ComboBox2.Items.Count = 0 Then
            ComboBox2.Items.Add("")
        End If
        ComboBox1.Text = ComboBox1.Items(0).ToString
        ComboBox2.Text = ComboBox2.Items(0).ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' CodDatos tells FrmDatos which Datos type to edit, and Cod identifies this form and combo
        ' box as the caller.
        CodDatos = "I"
        Cod = "Calib1"
        FrmDatos.Text = "Euipos y/o Instrumentos a Calibrar"
        FrmDatos.Show()
        Enabled = False
        FrmDatos.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CodDatos = "U"
        Cod = "Calib2"
        FrmDatos.Text = "Empresas y/o Usuarios"
        FrmDatos.Show()
        Enabled = False
        FrmDatos.Focus()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' In Cerrar mode the form re-enables FrmIngInforme and closes. In Cancelar mode it only
        ' switches the captions back to view mode.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        Else
            If BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Nuevo Registro"
            End If
        End If
        TextBox1.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        ' Reloading both tables discards any unsaved in-memory changes to Control and Calib.
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        CalibTableAdapter.Fill(APPCCDataSet.Calib)
    End Sub
End Class
