''' <summary>
''' Lists HS08 attendance rows for the current CodigoU, narrowed by name, DNI, position, area and
''' attended status, and copies the selected row into the detail boxes. Load fills the dataset,
''' picks the first combo entry and calls Filtro. Every filter box or combo change runs Filtro
''' again, which rebuilds the BindingSource2 filter, copies it into InformeU and refreshes the
''' details through llenartexto. Button1 opens FrmVistaAsis only while rows remain and disables this
''' form, while Button2 re-enables FrmConsulta and closes.
''' </summary>
Public Class FrmAsistencia
  Private Sub FrmAsistencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.HS08TableAdapter.Fill(Me.APPCCDataSet.HS08)
    BindingSource2.Filter = "Codigo = '" & CodigoU & "'"
    DgHS08.DefaultCellStyle.BackColor = Color.White
    DgHS08.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
    ComboBox1.Text = ComboBox1.Items(0)
    Filtro()
  End Sub

  Private Sub llenartexto()
    ' With no rows the detail boxes keep their previous values. Cells 2 to 7 rely on the grid's
    ' column order, and cell 6 is a Boolean that goes into CheckBox2.
    If DgHS08.Rows.Count - 1 >= 0 Then
      Txnombre.Text = DgHS08.CurrentRow.Cells(2).Value.ToString
      TxDNI.Text = DgHS08.CurrentRow.Cells(3).Value.ToString
      TxCargo.Text = DgHS08.CurrentRow.Cells(4).Value.ToString
      TxArea.Text = DgHS08.CurrentRow.Cells(5).Value.ToString
      CheckBox2.Checked = DgHS08.CurrentRow.Cells(6).Value
      TxRazones.Text = DgHS08.CurrentRow.Cells(7).Value.ToString
    End If
  End Sub

  Private Sub Filtro()
    Dim F As String
    Dim Fil As String
    Dim FC As String
    Dim FAr As String
    Dim FAs As String
    ' An empty box gives "like '%%'", which matches any non-null name. Cargo and Area work the
    ' same way.
    FC = " And (Nombre like '%" & FrmDatos.EscaparLike(TextBox1.Text) & "%')"
    Fil = " And (DNI = " & Str(Val(TextBox2.Text)) & ")"
    ' An empty or zero DNI box turns the equality clause, e.g. "DNI = 0", into " And (DNI > 0)",
    ' which keeps every row with a positive DNI.
    If Val(TextBox2.Text) <= 0 Then Fil = " And (DNI > " & Val(TextBox2.Text) & ")"
    F = " And (Cargo like '%" & FrmDatos.EscaparLike(TextBox3.Text) & "%')"
    FAr = " And (Area like '%" & FrmDatos.EscaparLike(TextBox4.Text) & "%')"
    ' Items(0) adds no attended condition, Items(1) keeps attended rows and any other entry keeps
    ' absent ones.
    If ComboBox1.Text = ComboBox1.Items(0) Then
      FAs = ""
    Else
      If ComboBox1.Text = ComboBox1.Items(1) Then
        FAs = " And (Asistio = True)"
      Else
        FAs = " And (Asistio = False)"
      End If
    End If

    ' For example, CodigoU A1, name Ana, the other boxes empty and Items(1) give "Codigo = 'A1'
    ' And (Nombre like '%Ana%') And (DNI > 0) And (Cargo like '%%') And (Area like '%%') And
    ' (Asistio = True)".
    BindingSource2.Filter = "Codigo = '" & CodigoU & "'" & FC & Fil & F & FAr & FAs
    InformeU = BindingSource2.Filter
    llenartexto()
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    FrmConsulta.Enabled = True
    FrmConsulta.Focus()
    Me.Close()
  End Sub

  Private Sub DgHS08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgHS08.Click
    llenartexto()
  End Sub

  ''' <summary>
  ''' KeyDown, KeyPress and KeyUp all refresh the details, so they follow the current row during
  ''' keyboard navigation.
  ''' </summary>
  Private Sub DgHS08_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS08.KeyDown
    llenartexto()
  End Sub

  Private Sub DgHS08_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgHS08.KeyPress
    llenartexto()
  End Sub

  Private Sub DgHS08_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS08.KeyUp
    llenartexto()
  End Sub
 
  Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    Filtro()
  End Sub

  Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    Filtro()
  End Sub

  Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
    Dim NRO As Int16
    NRO = Asc(e.KeyChar)
    NRO = SoloNumeros(NRO)
    ' A zero from SoloNumeros rejects the key, so it never reaches TextBox2.
    If NRO = 0 Then
      e.Handled = True
    End If
  End Sub
  Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
    Filtro()
  End Sub

  Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
    Filtro()
  End Sub

  Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
    Filtro()
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Filtering first makes the row count reflect the current boxes.
    Filtro()
    If DgHS08.Rows.Count - 1 >= 0 Then
      FrmVistaAsis.Show()
      Me.Enabled = False
      FrmVistaAsis.Focus()
    End If
  End Sub

End Class
