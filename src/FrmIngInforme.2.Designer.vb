Partial Class FrmIngInforme
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIngInforme))
        Me.CMMS04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PresiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NivelAceiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CondiciónDelMotorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CMMS01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EngraseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChimeneaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HornoChicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EngraseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChimeneaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnMS04 = New System.Windows.Forms.Button
        Me.BtnHS01 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.BtnHS03 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BtnHEU = New System.Windows.Forms.Button
        Me.BtnHS05 = New System.Windows.Forms.Button
        Me.BtnHS07 = New System.Windows.Forms.Button
        Me.BtnVCHA = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.CMHS15 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button6 = New System.Windows.Forms.Button
        Me.CMHS10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button12 = New System.Windows.Forms.Button
        Me.CMHS14 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button13 = New System.Windows.Forms.Button
        Me.CMHS13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button14 = New System.Windows.Forms.Button
        Me.CMHS12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button15 = New System.Windows.Forms.Button
        Me.CMHS11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS06 = New System.Windows.Forms.Button
        Me.CMMS06 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS05 = New System.Windows.Forms.Button
        Me.CMMS05 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EstadoDelMotorYAccesoriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS03 = New System.Windows.Forms.Button
        Me.CMMS03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BaseDePlataformaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstadoDeAccesoriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS02 = New System.Windows.Forms.Button
        Me.CMMS02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiezaIntegralToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CorreccionesOResanesDeEstructuraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnRMHE = New System.Windows.Forms.Button
        Me.BtnMS10 = New System.Windows.Forms.Button
        Me.CMMS10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS09 = New System.Windows.Forms.Button
        Me.CMMS09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMs08 = New System.Windows.Forms.Button
        Me.CMMS08 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CondiciónDelMotorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS07 = New System.Windows.Forms.Button
        Me.CMMS07 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS19 = New System.Windows.Forms.Button
        Me.CMMS19 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS18 = New System.Windows.Forms.Button
        Me.CMMS18 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS17 = New System.Windows.Forms.Button
        Me.CMMS17 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS16 = New System.Windows.Forms.Button
        Me.CMMS16 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS15 = New System.Windows.Forms.Button
        Me.CMMS15 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS14 = New System.Windows.Forms.Button
        Me.CMMS14 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpiezaIntegralToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS13 = New System.Windows.Forms.Button
        Me.CMMS13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS12 = New System.Windows.Forms.Button
        Me.CMMS12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMS11 = New System.Windows.Forms.Button
        Me.CMMS11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtnCerrar = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Tab01 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Tab2 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.CMMS04.SuspendLayout()
        Me.CMMS01.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.CMHS15.SuspendLayout()
        Me.CMHS10.SuspendLayout()
        Me.CMHS14.SuspendLayout()
        Me.CMHS13.SuspendLayout()
        Me.CMHS12.SuspendLayout()
        Me.CMHS11.SuspendLayout()
        Me.CMMS06.SuspendLayout()
        Me.CMMS05.SuspendLayout()
        Me.CMMS03.SuspendLayout()
        Me.CMMS02.SuspendLayout()
        Me.CMMS10.SuspendLayout()
        Me.CMMS09.SuspendLayout()
        Me.CMMS08.SuspendLayout()
        Me.CMMS07.SuspendLayout()
        Me.CMMS19.SuspendLayout()
        Me.CMMS18.SuspendLayout()
        Me.CMMS17.SuspendLayout()
        Me.CMMS16.SuspendLayout()
        Me.CMMS15.SuspendLayout()
        Me.CMMS14.SuspendLayout()
        Me.CMMS13.SuspendLayout()
        Me.CMMS12.SuspendLayout()
        Me.CMMS11.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab01.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMMS04
        '
        Me.CMMS04.BackColor = System.Drawing.Color.White
        Me.CMMS04.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PresiónToolStripMenuItem, Me.NivelAceiteToolStripMenuItem, Me.CondiciónDelMotorToolStripMenuItem, Me.LimpiezaIntegralToolStripMenuItem})
        Me.CMMS04.Name = "CMMS04"
        Me.CMMS04.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS04.ShowImageMargin = False
        Me.CMMS04.Size = New System.Drawing.Size(160, 92)
        '
        'PresiónToolStripMenuItem
        '
        Me.PresiónToolStripMenuItem.Name = "PresiónToolStripMenuItem"
        Me.PresiónToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PresiónToolStripMenuItem.Text = "Presión de Aire"
        '
        'NivelAceiteToolStripMenuItem
        '
        Me.NivelAceiteToolStripMenuItem.Name = "NivelAceiteToolStripMenuItem"
        Me.NivelAceiteToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.NivelAceiteToolStripMenuItem.Text = "Nivel Aceite"
        '
        'CondiciónDelMotorToolStripMenuItem
        '
        Me.CondiciónDelMotorToolStripMenuItem.Name = "CondiciónDelMotorToolStripMenuItem"
        Me.CondiciónDelMotorToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CondiciónDelMotorToolStripMenuItem.Text = "Condición del Motor"
        '
        'LimpiezaIntegralToolStripMenuItem
        '
        Me.LimpiezaIntegralToolStripMenuItem.Name = "LimpiezaIntegralToolStripMenuItem"
        Me.LimpiezaIntegralToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.LimpiezaIntegralToolStripMenuItem.Text = "Limpieza Integral"
        '
        'CMMS01
        '
        Me.CMMS01.BackColor = System.Drawing.Color.White
        Me.CMMS01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMToolStripMenuItem, Me.HornoChicoToolStripMenuItem})
        Me.CMMS01.Name = "CMMS01"
        Me.CMMS01.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS01.ShowImageMargin = False
        Me.CMMS01.Size = New System.Drawing.Size(125, 48)
        '
        'CMToolStripMenuItem
        '
        Me.CMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiezaToolStripMenuItem, Me.EngraseToolStripMenuItem, Me.ChimeneaToolStripMenuItem})
        Me.CMToolStripMenuItem.Name = "CMToolStripMenuItem"
        Me.CMToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.CMToolStripMenuItem.Text = "Horno Grande"
        '
        'LimpiezaToolStripMenuItem
        '
        Me.LimpiezaToolStripMenuItem.Name = "LimpiezaToolStripMenuItem"
        Me.LimpiezaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.LimpiezaToolStripMenuItem.Text = "Limpieza"
        '
        'EngraseToolStripMenuItem
        '
        Me.EngraseToolStripMenuItem.Name = "EngraseToolStripMenuItem"
        Me.EngraseToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.EngraseToolStripMenuItem.Text = "Engrase"
        '
        'ChimeneaToolStripMenuItem
        '
        Me.ChimeneaToolStripMenuItem.Name = "ChimeneaToolStripMenuItem"
        Me.ChimeneaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ChimeneaToolStripMenuItem.Text = "Chimenea"
        '
        'HornoChicoToolStripMenuItem
        '
        Me.HornoChicoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiezaToolStripMenuItem1, Me.EngraseToolStripMenuItem1, Me.ChimeneaToolStripMenuItem1})
        Me.HornoChicoToolStripMenuItem.Name = "HornoChicoToolStripMenuItem"
        Me.HornoChicoToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.HornoChicoToolStripMenuItem.Text = "Horno Chico"
        '
        'LimpiezaToolStripMenuItem1
        '
        Me.LimpiezaToolStripMenuItem1.Name = "LimpiezaToolStripMenuItem1"
        Me.LimpiezaToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.LimpiezaToolStripMenuItem1.Text = "Limpieza"
        '
        'EngraseToolStripMenuItem1
        '
        Me.EngraseToolStripMenuItem1.Name = "EngraseToolStripMenuItem1"
        Me.EngraseToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.EngraseToolStripMenuItem1.Text = "Engrase"
        '
        'ChimeneaToolStripMenuItem1
        '
        Me.ChimeneaToolStripMenuItem1.Name = "ChimeneaToolStripMenuItem1"
        Me.ChimeneaToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.ChimeneaToolStripMenuItem1.Text = "Chimenea"
        '
        'BtnMS04
        '
        Me.BtnMS04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS04.ContextMenuStrip = Me.CMMS04
        Me.BtnMS04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS04.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS04.Location = New System.Drawing.Point(336, 77)
        Me.BtnMS04.Name = "BtnMS04"
        Me.BtnMS04.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS04.TabIndex = 18
        Me.BtnMS04.Text = "Compresora"
        Me.ToolTip1.SetToolTip(Me.BtnMS04, "Formato MS - AP - 04 ( 1,2,3,4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Compresora de Aire" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Presión del Aire," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Nivel del Aceite," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del motor, y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS04.UseVisualStyleBackColor = False
        '
        'BtnHS01
        '
        Me.BtnHS01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHS01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHS01.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnHS01.FlatAppearance.BorderSize = 5
        Me.BtnHS01.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHS01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnHS01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHS01.ForeColor = System.Drawing.Color.Blue
        Me.BtnHS01.Location = New System.Drawing.Point(104, 98)
        Me.BtnHS01.Name = "BtnHS01"
        Me.BtnHS01.Size = New System.Drawing.Size(90, 72)
        Me.BtnHS01.TabIndex = 9
        Me.BtnHS01.Text = "Control de plagas"
        Me.ToolTip1.SetToolTip(Me.BtnHS01, "Formato HS - AP - 01" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra, Consulta y Verifica las actividades" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "propias de Control de Plagas")
        Me.BtnHS01.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.BorderSize = 5
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(104, 98)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(92, 72)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Capacitación del Personal"
        Me.ToolTip1.SetToolTip(Me.Button8, "Formato : HS - AP - 08" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra los temarios,cronogramas, expositores y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "asistencias a las Capacitaciones ")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.BorderSize = 5
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(61, 176)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 71)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "Autoinspección de Planta"
        Me.ToolTip1.SetToolTip(Me.Button7, "Formato : HS - AP - 16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite registrar el estado Higiénico de los diferentes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ambientes de planta." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button10.FlatAppearance.BorderSize = 5
        Me.Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Blue
        Me.Button10.Location = New System.Drawing.Point(6, 98)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(92, 72)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Control de Roedores  (Desratización)"
        Me.ToolTip1.SetToolTip(Me.Button10, "Formato : HS - AP - 06" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite controlar la Desratización de roedores")
        Me.Button10.UseVisualStyleBackColor = False
        '
        'BtnHS03
        '
        Me.BtnHS03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHS03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHS03.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.BtnHS03.FlatAppearance.BorderSize = 5
        Me.BtnHS03.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHS03.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHS03.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BtnHS03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnHS03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHS03.ForeColor = System.Drawing.Color.Blue
        Me.BtnHS03.Location = New System.Drawing.Point(104, 21)
        Me.BtnHS03.Name = "BtnHS03"
        Me.BtnHS03.Size = New System.Drawing.Size(92, 71)
        Me.BtnHS03.TabIndex = 2
        Me.BtnHS03.Text = "Control Fisico Químico y Microbiologico del Agua"
        Me.ToolTip1.SetToolTip(Me.BtnHS03, "Formato : HS - AP - 03" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra los Controles Fisico Químico y Microbiológico del Agua Potable")
        Me.BtnHS03.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.BorderSize = 5
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(6, 21)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 70)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Control del nivel de cloro residual"
        Me.ToolTip1.SetToolTip(Me.Button2, "Formato : HS - AP - 02 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra los controles del Cloro residual del Agua Potable")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.BtnHEU)
        Me.GroupBox2.Controls.Add(Me.BtnHS05)
        Me.GroupBox2.Controls.Add(Me.BtnHS07)
        Me.GroupBox2.Controls.Add(Me.BtnVCHA)
        Me.GroupBox2.Controls.Add(Me.BtnHS01)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(344, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(206, 260)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Verificación de"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Formato : HS -AP - 04" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra y Controla las Condiciones Higiénicas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Almacenes")
        '
        'BtnHEU
        '
        Me.BtnHEU.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHEU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHEU.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnHEU.FlatAppearance.BorderSize = 5
        Me.BtnHEU.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHEU.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnHEU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHEU.ForeColor = System.Drawing.Color.Blue
        Me.BtnHEU.Location = New System.Drawing.Point(6, 98)
        Me.BtnHEU.Name = "BtnHEU"
        Me.BtnHEU.Size = New System.Drawing.Size(92, 72)
        Me.BtnHEU.TabIndex = 13
        Me.BtnHEU.Text = "Higiene de equipos y utensilios"
        Me.ToolTip1.SetToolTip(Me.BtnHEU, "Formato HS -AP - 09 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Registrar y Controlar el estado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Higiéne de los Equipos y Utensilios " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por área respectiva" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnHEU.UseVisualStyleBackColor = False
        '
        'BtnHS05
        '
        Me.BtnHS05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHS05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHS05.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnHS05.FlatAppearance.BorderSize = 5
        Me.BtnHS05.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHS05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnHS05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHS05.ForeColor = System.Drawing.Color.Blue
        Me.BtnHS05.Location = New System.Drawing.Point(104, 21)
        Me.BtnHS05.Name = "BtnHS05"
        Me.BtnHS05.Size = New System.Drawing.Size(90, 72)
        Me.BtnHS05.TabIndex = 11
        Me.BtnHS05.Text = "Manejo y disposición de desechos"
        Me.ToolTip1.SetToolTip(Me.BtnHS05, "Formato : HS - AP - 05 (1,2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Registrar, Controlar y Verificar el Manejo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Disposición de Desechos")
        Me.BtnHS05.UseVisualStyleBackColor = False
        '
        'BtnHS07
        '
        Me.BtnHS07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHS07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHS07.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnHS07.FlatAppearance.BorderSize = 5
        Me.BtnHS07.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnHS07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnHS07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHS07.ForeColor = System.Drawing.Color.Blue
        Me.BtnHS07.Location = New System.Drawing.Point(58, 176)
        Me.BtnHS07.Name = "BtnHS07"
        Me.BtnHS07.Size = New System.Drawing.Size(92, 71)
        Me.BtnHS07.TabIndex = 12
        Me.BtnHS07.Text = "Servicios Higiénicos y Vestuarios"
        Me.ToolTip1.SetToolTip(Me.BtnHS07, "Formato HS - AP -07" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Registrar, Controlar y Verificar las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "acciones de Higiéne en los SSHH y Vestuarios")
        Me.BtnHS07.UseVisualStyleBackColor = False
        '
        'BtnVCHA
        '
        Me.BtnVCHA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnVCHA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVCHA.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnVCHA.FlatAppearance.BorderSize = 5
        Me.BtnVCHA.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnVCHA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnVCHA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVCHA.ForeColor = System.Drawing.Color.Blue
        Me.BtnVCHA.Location = New System.Drawing.Point(6, 21)
        Me.BtnVCHA.Name = "BtnVCHA"
        Me.BtnVCHA.Size = New System.Drawing.Size(92, 71)
        Me.BtnVCHA.TabIndex = 10
        Me.BtnVCHA.Text = "Condiciones Higiénicas de los Almacenes"
        Me.ToolTip1.SetToolTip(Me.BtnVCHA, "Formato : HS - AP - 04 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Registrar, Controlar y Verificar las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Condiciones Higiénicas de los Almacenes")
        Me.BtnVCHA.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button11.ContextMenuStrip = Me.CMHS15
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 5
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(456, 21)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 47)
        Me.Button11.TabIndex = 16
        Me.Button11.Text = "Utensilios"
        Me.ToolTip1.SetToolTip(Me.Button11, "Formato : HS - AP - 15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desinfección de  los utensilios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Panadería o Pastelería) en el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "turno que corresponda")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'CMHS15
        '
        Me.CMHS15.BackColor = System.Drawing.Color.White
        Me.CMHS15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem90, Me.ToolStripMenuItem93})
        Me.CMHS15.Name = "CMMS01"
        Me.CMHS15.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS15.ShowImageMargin = False
        Me.CMHS15.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem91, Me.ToolStripMenuItem92})
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem90.Text = "Panadería"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem91.Text = "Turno Mañana"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem92.Text = "Turno Tarde"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem94})
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem93.Text = "Pastelería"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem94.Text = "Turno Mañana"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button6.ContextMenuStrip = Me.CMHS10
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 5
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(6, 21)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 47)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Pesado y Mezclado"
        Me.ToolTip1.SetToolTip(Me.Button6, "Formato HS - AP - 10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y Desinfección" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del área de Pesado y Mezclado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Panadería o Pastelería) en el turno que  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "corresponda")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CMHS10
        '
        Me.CMHS10.BackColor = System.Drawing.Color.White
        Me.CMHS10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem65, Me.ToolStripMenuItem70})
        Me.CMHS10.Name = "CMMS01"
        Me.CMHS10.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS10.ShowImageMargin = False
        Me.CMHS10.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem66, Me.ToolStripMenuItem67})
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem65.Text = "Panadería"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem66.Text = "Turno Mañana"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem67.Text = "Turno Tarde"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem71})
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem70.Text = "Pastelería"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem71.Text = "Turno Mañana"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button12.ContextMenuStrip = Me.CMHS14
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderSize = 5
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(370, 21)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 47)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Enfriado y Embolsado"
        Me.ToolTip1.SetToolTip(Me.Button12, "Formato : HS - AP - 14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desinfección del área de Enfriado y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Embolsado ( Panadería o Pastelería)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el turno que corresponda")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'CMHS14
        '
        Me.CMHS14.BackColor = System.Drawing.Color.White
        Me.CMHS14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem85, Me.ToolStripMenuItem88})
        Me.CMHS14.Name = "CMMS01"
        Me.CMHS14.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS14.ShowImageMargin = False
        Me.CMHS14.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem86, Me.ToolStripMenuItem87})
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem85.Text = "Panadería"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem86.Text = "Turno Mañana"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem87.Text = "Turno Tarde"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem89})
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem88.Text = "Pastelería"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem89.Text = "Turno Mañana"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button13.ContextMenuStrip = Me.CMHS13
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 5
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(284, 21)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 47)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Horneado"
        Me.ToolTip1.SetToolTip(Me.Button13, "Formato: HS - AP -13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desinfección del área del Horneado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Panadería o Pastelería) en el turno" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que corresponda" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CMHS13
        '
        Me.CMHS13.BackColor = System.Drawing.Color.White
        Me.CMHS13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem80, Me.ToolStripMenuItem83})
        Me.CMHS13.Name = "CMMS01"
        Me.CMHS13.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS13.ShowImageMargin = False
        Me.CMHS13.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem81, Me.ToolStripMenuItem82})
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem80.Text = "Panadería"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem81.Text = "Turno Mañana"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem82.Text = "Turno Tarde"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem84})
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem83.Text = "Pastelería"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem84.Text = "Turno Mañana"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button14.ContextMenuStrip = Me.CMHS12
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderSize = 5
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(178, 21)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 47)
        Me.Button14.TabIndex = 11
        Me.Button14.Text = "Divisora y Moldeadora"
        Me.ToolTip1.SetToolTip(Me.Button14, "Formato HS - AP - 12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desinfección del área de División y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Oreado ( Panadería o Pastelería) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en el turno que corresponda.")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'CMHS12
        '
        Me.CMHS12.BackColor = System.Drawing.Color.White
        Me.CMHS12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem75, Me.ToolStripMenuItem78})
        Me.CMHS12.Name = "CMMS01"
        Me.CMHS12.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS12.ShowImageMargin = False
        Me.CMHS12.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem76, Me.ToolStripMenuItem77})
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem75.Text = "Panadería"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem76.Text = "Turno Mañana"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem77.Text = "Turno Tarde"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem79})
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem78.Text = "Pastelería"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem79.Text = "Turno Mañana"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button15.ContextMenuStrip = Me.CMHS11
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderSize = 5
        Me.Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(92, 21)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 47)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Moldeado"
        Me.ToolTip1.SetToolTip(Me.Button15, "Formato HS - AP - 11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el estado de Limpieza y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desinfección del área de Moldeado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Panadería o Pastelería) en el turno" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que corresponda" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button15.UseVisualStyleBackColor = False
        '
        'CMHS11
        '
        Me.CMHS11.BackColor = System.Drawing.Color.White
        Me.CMHS11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem68, Me.ToolStripMenuItem73})
        Me.CMHS11.Name = "CMMS01"
        Me.CMHS11.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMHS11.ShowImageMargin = False
        Me.CMHS11.Size = New System.Drawing.Size(102, 48)
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem69, Me.ToolStripMenuItem72})
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem68.Text = "Panadería"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem69.Text = "Turno Mañana"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem72.Text = "Turno Tarde"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem74})
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem73.Text = "Pastelería"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem74.Text = "Turno Mañana"
        '
        'BtnMS06
        '
        Me.BtnMS06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS06.ContextMenuStrip = Me.CMMS06
        Me.BtnMS06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS06.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS06.Location = New System.Drawing.Point(18, 138)
        Me.BtnMS06.Name = "BtnMS06"
        Me.BtnMS06.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS06.TabIndex = 20
        Me.BtnMS06.Text = "Equipo de Ozono"
        Me.ToolTip1.SetToolTip(Me.BtnMS06, "Formato MS - AP - 06 ( 1,2,3,4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Equipo de Ozono" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Toma de Aire," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Lámpara UV," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios ( Tuberías,acoples,etc)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS06.UseVisualStyleBackColor = False
        '
        'CMMS06
        '
        Me.CMMS06.BackColor = System.Drawing.Color.White
        Me.CMMS06.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.CMMS06.Name = "CMMS01"
        Me.CMMS06.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS06.ShowImageMargin = False
        Me.CMMS06.Size = New System.Drawing.Size(286, 92)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem11.Text = "Toma de aire"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem12.Text = "Lampara UV"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem13.Text = "Estado de accesorios ( tuberías, acoples, etc.)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem14.Text = "Limpieza Integral"
        '
        'BtnMS05
        '
        Me.BtnMS05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS05.ContextMenuStrip = Me.CMMS05
        Me.BtnMS05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS05.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS05.Location = New System.Drawing.Point(440, 77)
        Me.BtnMS05.Name = "BtnMS05"
        Me.BtnMS05.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS05.TabIndex = 19
        Me.BtnMS05.Text = "Bomba de Agua"
        Me.ToolTip1.SetToolTip(Me.BtnMS05, "Formato MS - AP - 05 (1,2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Bomba de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del motor y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral")
        Me.BtnMS05.UseVisualStyleBackColor = False
        '
        'CMMS05
        '
        Me.CMMS05.BackColor = System.Drawing.Color.White
        Me.CMMS05.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EstadoDelMotorYAccesoriosToolStripMenuItem, Me.LimpiezaIntegralToolStripMenuItem3})
        Me.CMMS05.Name = "CMMS05"
        Me.CMMS05.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS05.ShowImageMargin = False
        Me.CMMS05.Size = New System.Drawing.Size(207, 48)
        '
        'EstadoDelMotorYAccesoriosToolStripMenuItem
        '
        Me.EstadoDelMotorYAccesoriosToolStripMenuItem.Name = "EstadoDelMotorYAccesoriosToolStripMenuItem"
        Me.EstadoDelMotorYAccesoriosToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.EstadoDelMotorYAccesoriosToolStripMenuItem.Text = "Estado del motor y accesorios"
        '
        'LimpiezaIntegralToolStripMenuItem3
        '
        Me.LimpiezaIntegralToolStripMenuItem3.Name = "LimpiezaIntegralToolStripMenuItem3"
        Me.LimpiezaIntegralToolStripMenuItem3.Size = New System.Drawing.Size(206, 22)
        Me.LimpiezaIntegralToolStripMenuItem3.Text = "Limpieza Integral"
        '
        'BtnMS03
        '
        Me.BtnMS03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS03.ContextMenuStrip = Me.CMMS03
        Me.BtnMS03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS03.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS03.Location = New System.Drawing.Point(230, 77)
        Me.BtnMS03.Name = "BtnMS03"
        Me.BtnMS03.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS03.TabIndex = 17
        Me.BtnMS03.Text = "Balanza de 50 Kg"
        Me.ToolTip1.SetToolTip(Me.BtnMS03, "Formato : MS - AP - 03  ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento de la Balanza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de 50 Kg,entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Base de Plataforma," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de accesorios y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral")
        Me.BtnMS03.UseVisualStyleBackColor = False
        '
        'CMMS03
        '
        Me.CMMS03.BackColor = System.Drawing.Color.White
        Me.CMMS03.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaseDePlataformaToolStripMenuItem, Me.EstadoDeAccesoriosToolStripMenuItem, Me.LimpiezaIntegralToolStripMenuItem2})
        Me.CMMS03.Name = "CMMS03"
        Me.CMMS03.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS03.ShowImageMargin = False
        Me.CMMS03.Size = New System.Drawing.Size(159, 70)
        '
        'BaseDePlataformaToolStripMenuItem
        '
        Me.BaseDePlataformaToolStripMenuItem.Name = "BaseDePlataformaToolStripMenuItem"
        Me.BaseDePlataformaToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.BaseDePlataformaToolStripMenuItem.Text = "Base de plataforma"
        '
        'EstadoDeAccesoriosToolStripMenuItem
        '
        Me.EstadoDeAccesoriosToolStripMenuItem.Name = "EstadoDeAccesoriosToolStripMenuItem"
        Me.EstadoDeAccesoriosToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EstadoDeAccesoriosToolStripMenuItem.Text = "Estado de accesorios"
        '
        'LimpiezaIntegralToolStripMenuItem2
        '
        Me.LimpiezaIntegralToolStripMenuItem2.Name = "LimpiezaIntegralToolStripMenuItem2"
        Me.LimpiezaIntegralToolStripMenuItem2.Size = New System.Drawing.Size(158, 22)
        Me.LimpiezaIntegralToolStripMenuItem2.Text = "Limpieza Integral"
        '
        'BtnMS02
        '
        Me.BtnMS02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS02.ContextMenuStrip = Me.CMMS02
        Me.BtnMS02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS02.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS02.Location = New System.Drawing.Point(124, 77)
        Me.BtnMS02.Name = "BtnMS02"
        Me.BtnMS02.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS02.TabIndex = 16
        Me.BtnMS02.Text = "Horno de Leña"
        Me.ToolTip1.SetToolTip(Me.BtnMS02, "Formato : MS - AP - 02 (1,2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento del Horno a Leña" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral, y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Correcciones o resanes de estructura")
        Me.BtnMS02.UseVisualStyleBackColor = False
        '
        'CMMS02
        '
        Me.CMMS02.BackColor = System.Drawing.Color.White
        Me.CMMS02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiezaIntegralToolStripMenuItem1, Me.CorreccionesOResanesDeEstructuraToolStripMenuItem})
        Me.CMMS02.Name = "CMMS01"
        Me.CMMS02.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS02.ShowImageMargin = False
        Me.CMMS02.Size = New System.Drawing.Size(246, 48)
        '
        'LimpiezaIntegralToolStripMenuItem1
        '
        Me.LimpiezaIntegralToolStripMenuItem1.Name = "LimpiezaIntegralToolStripMenuItem1"
        Me.LimpiezaIntegralToolStripMenuItem1.Size = New System.Drawing.Size(245, 22)
        Me.LimpiezaIntegralToolStripMenuItem1.Text = "Limpieza Integral"
        '
        'CorreccionesOResanesDeEstructuraToolStripMenuItem
        '
        Me.CorreccionesOResanesDeEstructuraToolStripMenuItem.Name = "CorreccionesOResanesDeEstructuraToolStripMenuItem"
        Me.CorreccionesOResanesDeEstructuraToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.CorreccionesOResanesDeEstructuraToolStripMenuItem.Text = "Correcciones o Resanes de Estructura"
        '
        'BtnRMHE
        '
        Me.BtnRMHE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRMHE.ContextMenuStrip = Me.CMMS01
        Me.BtnRMHE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRMHE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRMHE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRMHE.ForeColor = System.Drawing.Color.Blue
        Me.BtnRMHE.Location = New System.Drawing.Point(18, 77)
        Me.BtnRMHE.Name = "BtnRMHE"
        Me.BtnRMHE.Size = New System.Drawing.Size(100, 55)
        Me.BtnRMHE.TabIndex = 15
        Me.BtnRMHE.Text = "Horno Eléctrico"
        Me.ToolTip1.SetToolTip(Me.BtnRMHE, "Formato: MS - AP - 01 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento del Horno Eléctrico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Engrase y  Revisión del Motor, y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Chimenea")
        Me.BtnRMHE.UseVisualStyleBackColor = False
        '
        'BtnMS10
        '
        Me.BtnMS10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS10.ContextMenuStrip = Me.CMMS10
        Me.BtnMS10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS10.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS10.Location = New System.Drawing.Point(440, 138)
        Me.BtnMS10.Name = "BtnMS10"
        Me.BtnMS10.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS10.TabIndex = 24
        Me.BtnMS10.Text = "Olla Eléctrica"
        Me.ToolTip1.SetToolTip(Me.BtnMS10, "Formato MS - AP - 10 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Olla Eléctrica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Sistema Eléctrico," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS10.UseVisualStyleBackColor = False
        '
        'CMMS10
        '
        Me.CMMS10.BackColor = System.Drawing.Color.White
        Me.CMMS10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem})
        Me.CMMS10.Name = "CMMS01"
        Me.CMMS10.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS10.ShowImageMargin = False
        Me.CMMS10.Size = New System.Drawing.Size(292, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(291, 22)
        Me.ToolStripMenuItem1.Text = "Limpieza"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(291, 22)
        Me.ToolStripMenuItem2.Text = "Estado del sistema eléctrico"
        '
        'EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem
        '
        Me.EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem.Name = "EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem"
        Me.EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem.Text = "Estado de accesorios ( resistencia, platillo, etc)"
        '
        'BtnMS09
        '
        Me.BtnMS09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS09.ContextMenuStrip = Me.CMMS09
        Me.BtnMS09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS09.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS09.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS09.Location = New System.Drawing.Point(336, 138)
        Me.BtnMS09.Name = "BtnMS09"
        Me.BtnMS09.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS09.TabIndex = 23
        Me.BtnMS09.Text = "Moledora de Panes"
        Me.ToolTip1.SetToolTip(Me.BtnMS09, "Formato MS - AP - 09 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Moldedora de Panes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios ( Faja, eje, etc)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Motor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS09.UseVisualStyleBackColor = False
        '
        'CMMS09
        '
        Me.CMMS09.BackColor = System.Drawing.Color.White
        Me.CMMS09.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.CMMS09.Name = "CMMS01"
        Me.CMMS09.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS09.ShowImageMargin = False
        Me.CMMS09.Size = New System.Drawing.Size(245, 70)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem15.Text = "Estado de accesorios ( Fajas, eje, etc.)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem16.Text = "Estado del motor"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem17.Text = "Limpieza Integral"
        '
        'BtnMs08
        '
        Me.BtnMs08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMs08.ContextMenuStrip = Me.CMMS08
        Me.BtnMs08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMs08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMs08.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMs08.ForeColor = System.Drawing.Color.Blue
        Me.BtnMs08.Location = New System.Drawing.Point(230, 138)
        Me.BtnMs08.Name = "BtnMs08"
        Me.BtnMs08.Size = New System.Drawing.Size(100, 55)
        Me.BtnMs08.TabIndex = 22
        Me.BtnMs08.Text = "Congeladora"
        Me.ToolTip1.SetToolTip(Me.BtnMs08, "Formato MS - AP - 08 ( 1,2,3,4,5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Congeladora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios,y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del Motor y Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMs08.UseVisualStyleBackColor = False
        '
        'CMMS08
        '
        Me.CMMS08.BackColor = System.Drawing.Color.White
        Me.CMMS08.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.CondiciónDelMotorToolStripMenuItem1, Me.LimpiezaIntegralToolStripMenuItem4})
        Me.CMMS08.Name = "CMMS01"
        Me.CMMS08.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS08.ShowImageMargin = False
        Me.CMMS08.Size = New System.Drawing.Size(160, 114)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem3.Text = "Hermesidad"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem4.Text = "Temperatura"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem5.Text = "Estado de accesorios"
        '
        'CondiciónDelMotorToolStripMenuItem1
        '
        Me.CondiciónDelMotorToolStripMenuItem1.Name = "CondiciónDelMotorToolStripMenuItem1"
        Me.CondiciónDelMotorToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.CondiciónDelMotorToolStripMenuItem1.Text = "Condición del motor"
        '
        'LimpiezaIntegralToolStripMenuItem4
        '
        Me.LimpiezaIntegralToolStripMenuItem4.Name = "LimpiezaIntegralToolStripMenuItem4"
        Me.LimpiezaIntegralToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.LimpiezaIntegralToolStripMenuItem4.Text = "Limpieza Integral"
        '
        'BtnMS07
        '
        Me.BtnMS07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS07.ContextMenuStrip = Me.CMMS07
        Me.BtnMS07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS07.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS07.Location = New System.Drawing.Point(124, 138)
        Me.BtnMS07.Name = "BtnMS07"
        Me.BtnMS07.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS07.TabIndex = 21
        Me.BtnMS07.Text = "Refrigeradora"
        Me.ToolTip1.SetToolTip(Me.BtnMS07, "Formato MS - AP - 07 ( 1,2,3,4,5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Refrigeradora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios,y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del Motor y Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS07.UseVisualStyleBackColor = False
        '
        'CMMS07
        '
        Me.CMMS07.BackColor = System.Drawing.Color.White
        Me.CMMS07.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.CMMS07.Name = "CMMS01"
        Me.CMMS07.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS07.ShowImageMargin = False
        Me.CMMS07.Size = New System.Drawing.Size(160, 114)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem6.Text = "Hermesidad"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem7.Text = "Temperatura"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem8.Text = "Estado de accesorios"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem9.Text = "Condición del motor"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem10.Text = "Limpieza Integral"
        '
        'BtnMS19
        '
        Me.BtnMS19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS19.ContextMenuStrip = Me.CMMS19
        Me.BtnMS19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS19.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS19.Location = New System.Drawing.Point(334, 260)
        Me.BtnMS19.Name = "BtnMS19"
        Me.BtnMS19.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS19.TabIndex = 33
        Me.BtnMS19.Text = "Rebanadora de Panes"
        Me.ToolTip1.SetToolTip(Me.BtnMS19, "Formato MS - AP - 19 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Rebanadora de Panes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Accesorios ( Cuchillas, Palanca, etc)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Motor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS19.UseVisualStyleBackColor = False
        '
        'CMMS19
        '
        Me.CMMS19.BackColor = System.Drawing.Color.White
        Me.CMMS19.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26})
        Me.CMMS19.Name = "CMMS01"
        Me.CMMS19.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS19.ShowImageMargin = False
        Me.CMMS19.Size = New System.Drawing.Size(235, 70)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(234, 22)
        Me.ToolStripMenuItem24.Text = "Accesorios (Cuchillas, palanca, etc)"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(234, 22)
        Me.ToolStripMenuItem25.Text = "Estado del Motor"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(234, 22)
        Me.ToolStripMenuItem26.Text = "Limpieza Integral"
        '
        'BtnMS18
        '
        Me.BtnMS18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS18.ContextMenuStrip = Me.CMMS18
        Me.BtnMS18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS18.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS18.Location = New System.Drawing.Point(230, 260)
        Me.BtnMS18.Name = "BtnMS18"
        Me.BtnMS18.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS18.TabIndex = 32
        Me.BtnMS18.Text = "Equipo Enfriador de agua"
        Me.ToolTip1.SetToolTip(Me.BtnMS18, "Formato MS - AP - 18 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Equipo de Enfriador de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS18.UseVisualStyleBackColor = False
        '
        'CMMS18
        '
        Me.CMMS18.BackColor = System.Drawing.Color.White
        Me.CMMS18.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem31})
        Me.CMMS18.Name = "CMMS01"
        Me.CMMS18.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS18.ShowImageMargin = False
        Me.CMMS18.Size = New System.Drawing.Size(140, 70)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem27.Text = "Hermesidad"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem28.Text = "Temperatura"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem31.Text = "Limpieza Integral"
        '
        'BtnMS17
        '
        Me.BtnMS17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS17.ContextMenuStrip = Me.CMMS17
        Me.BtnMS17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS17.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS17.Location = New System.Drawing.Point(124, 260)
        Me.BtnMS17.Name = "BtnMS17"
        Me.BtnMS17.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS17.TabIndex = 31
        Me.BtnMS17.Text = "Batidora"
        Me.ToolTip1.SetToolTip(Me.BtnMS17, resources.GetString("BtnMS17.ToolTip"))
        Me.BtnMS17.UseVisualStyleBackColor = False
        '
        'CMMS17
        '
        Me.CMMS17.BackColor = System.Drawing.Color.White
        Me.CMMS17.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem55, Me.ToolStripMenuItem60})
        Me.CMMS17.Name = "CMMS01"
        Me.CMMS17.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS17.ShowImageMargin = False
        Me.CMMS17.Size = New System.Drawing.Size(103, 48)
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59})
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem55.Text = "Batidora 1"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem56.Text = "Engrase del eje"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem57.Text = "Mantenimiento del motor"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem58.Text = "Estado de accesorios ( fajas, termoestato, etc)"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem59.Text = "Limpieza Integral"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64})
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem60.Text = "Batidora 2"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem61.Text = "Engrase del eje"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem62.Text = "Mantenimiento del motor"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem63.Text = "Estado de accesorios ( fajas, termoestato, etc)"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem64.Text = "Limpieza Integral"
        '
        'BtnMS16
        '
        Me.BtnMS16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS16.ContextMenuStrip = Me.CMMS16
        Me.BtnMS16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS16.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS16.Location = New System.Drawing.Point(18, 260)
        Me.BtnMS16.Name = "BtnMS16"
        Me.BtnMS16.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS16.TabIndex = 30
        Me.BtnMS16.Text = "Amazadora o Mezcladora"
        Me.ToolTip1.SetToolTip(Me.BtnMS16, resources.GetString("BtnMS16.ToolTip"))
        Me.BtnMS16.UseVisualStyleBackColor = False
        '
        'CMMS16
        '
        Me.CMMS16.BackColor = System.Drawing.Color.White
        Me.CMMS16.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem45, Me.ToolStripMenuItem50})
        Me.CMMS16.Name = "CMMS01"
        Me.CMMS16.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS16.ShowImageMargin = False
        Me.CMMS16.Size = New System.Drawing.Size(119, 48)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49})
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem45.Text = "Amazadora 1"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem46.Text = "Engrase del eje"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem47.Text = "Mantenimiento del motor"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem48.Text = "Estado de accesorios ( fajas, termoestato, etc)"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem49.Text = "Limpieza Integral"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54})
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem50.Text = "Amazadora 2"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem51.Text = "Engrase del eje"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem52.Text = "Mantenimiento del motor"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem53.Text = "Estado de accesorios ( fajas, termoestato, etc)"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(313, 22)
        Me.ToolStripMenuItem54.Text = "Limpieza Integral"
        '
        'BtnMS15
        '
        Me.BtnMS15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS15.ContextMenuStrip = Me.CMMS15
        Me.BtnMS15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS15.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS15.Location = New System.Drawing.Point(440, 200)
        Me.BtnMS15.Name = "BtnMS15"
        Me.BtnMS15.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS15.TabIndex = 29
        Me.BtnMS15.Text = "Tanque aéreo de 1 m3"
        Me.ToolTip1.SetToolTip(Me.BtnMS15, "Formato MS - AP - 15 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Tanque Aéreo de 1 m3 de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estructura del Reservorio," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza de Rutina," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS15.UseVisualStyleBackColor = False
        '
        'CMMS15
        '
        Me.CMMS15.BackColor = System.Drawing.Color.White
        Me.CMMS15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem32})
        Me.CMMS15.Name = "CMMS01"
        Me.CMMS15.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS15.ShowImageMargin = False
        Me.CMMS15.Size = New System.Drawing.Size(177, 70)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem29.Text = "Estructura del reservorio"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem30.Text = "Limpieza rutina"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem32.Text = "Limpieza Integral"
        '
        'BtnMS14
        '
        Me.BtnMS14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS14.ContextMenuStrip = Me.CMMS14
        Me.BtnMS14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS14.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS14.Location = New System.Drawing.Point(334, 199)
        Me.BtnMS14.Name = "BtnMS14"
        Me.BtnMS14.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS14.TabIndex = 28
        Me.BtnMS14.Text = "Afinadora o laminadora"
        Me.ToolTip1.SetToolTip(Me.BtnMS14, resources.GetString("BtnMS14.ToolTip"))
        Me.BtnMS14.UseVisualStyleBackColor = False
        '
        'CMMS14
        '
        Me.CMMS14.BackColor = System.Drawing.Color.White
        Me.CMMS14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem41})
        Me.CMMS14.Name = "CMMS01"
        Me.CMMS14.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS14.ShowImageMargin = False
        Me.CMMS14.Size = New System.Drawing.Size(107, 48)
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.LimpiezaIntegralToolStripMenuItem5})
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem37.Text = "Afiladora 1"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem38.Text = "Revisión de rodamientos"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem39.Text = "Reemplazo de rodamientos del motor"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem40.Text = "Estado de accesorios"
        '
        'LimpiezaIntegralToolStripMenuItem5
        '
        Me.LimpiezaIntegralToolStripMenuItem5.Name = "LimpiezaIntegralToolStripMenuItem5"
        Me.LimpiezaIntegralToolStripMenuItem5.Size = New System.Drawing.Size(273, 22)
        Me.LimpiezaIntegralToolStripMenuItem5.Text = "Limpieza Integral"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.LimpiezaIntegralToolStripMenuItem6})
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem41.Text = "Afiladora 2"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem42.Text = "Revisión de rodamientos"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem43.Text = "Reemplazo de rodamientos del motor"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem44.Text = "Estado de accesorios"
        '
        'LimpiezaIntegralToolStripMenuItem6
        '
        Me.LimpiezaIntegralToolStripMenuItem6.Name = "LimpiezaIntegralToolStripMenuItem6"
        Me.LimpiezaIntegralToolStripMenuItem6.Size = New System.Drawing.Size(273, 22)
        Me.LimpiezaIntegralToolStripMenuItem6.Text = "Limpieza Integral"
        '
        'BtnMS13
        '
        Me.BtnMS13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS13.ContextMenuStrip = Me.CMMS13
        Me.BtnMS13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS13.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS13.Location = New System.Drawing.Point(230, 199)
        Me.BtnMS13.Name = "BtnMS13"
        Me.BtnMS13.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS13.TabIndex = 27
        Me.BtnMS13.Text = "Divisora / Emboladora"
        Me.ToolTip1.SetToolTip(Me.BtnMS13, resources.GetString("BtnMS13.ToolTip"))
        Me.BtnMS13.UseVisualStyleBackColor = False
        '
        'CMMS13
        '
        Me.CMMS13.BackColor = System.Drawing.Color.White
        Me.CMMS13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36})
        Me.CMMS13.Name = "CMMS01"
        Me.CMMS13.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS13.ShowImageMargin = False
        Me.CMMS13.Size = New System.Drawing.Size(230, 92)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem33.Text = "Engrase de eje de Presión"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem34.Text = "Engrase  y revisión de la hidraúlica"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem35.Text = "Reemplazo de rodamientos"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem36.Text = "Chequear presición de pesos"
        '
        'BtnMS12
        '
        Me.BtnMS12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS12.ContextMenuStrip = Me.CMMS12
        Me.BtnMS12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS12.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS12.Location = New System.Drawing.Point(124, 199)
        Me.BtnMS12.Name = "BtnMS12"
        Me.BtnMS12.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS12.TabIndex = 26
        Me.BtnMS12.Text = "Balanza digital de 10 g a 5 kg"
        Me.ToolTip1.SetToolTip(Me.BtnMS12, resources.GetString("BtnMS12.ToolTip"))
        Me.BtnMS12.UseVisualStyleBackColor = False
        '
        'CMMS12
        '
        Me.CMMS12.BackColor = System.Drawing.Color.White
        Me.CMMS12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23})
        Me.CMMS12.Name = "CMMS01"
        Me.CMMS12.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS12.ShowImageMargin = False
        Me.CMMS12.Size = New System.Drawing.Size(296, 70)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(295, 22)
        Me.ToolStripMenuItem21.Text = "Base de plataforma"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(295, 22)
        Me.ToolStripMenuItem22.Text = "Estado de accesorios ( Pantalla digital, teclado)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(295, 22)
        Me.ToolStripMenuItem23.Text = "Limpieza Integral"
        '
        'BtnMS11
        '
        Me.BtnMS11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMS11.ContextMenuStrip = Me.CMMS11
        Me.BtnMS11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMS11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMS11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMS11.ForeColor = System.Drawing.Color.Blue
        Me.BtnMS11.Location = New System.Drawing.Point(18, 199)
        Me.BtnMS11.Name = "BtnMS11"
        Me.BtnMS11.Size = New System.Drawing.Size(100, 55)
        Me.BtnMS11.TabIndex = 25
        Me.BtnMS11.Text = "Filtro de Agua"
        Me.ToolTip1.SetToolTip(Me.BtnMS11, "Formato MS - AP - 11 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Filtro de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Filtro de Carbón," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BtnMS11.UseVisualStyleBackColor = False
        '
        'CMMS11
        '
        Me.CMMS11.BackColor = System.Drawing.Color.White
        Me.CMMS11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20})
        Me.CMMS11.Name = "CMMS01"
        Me.CMMS11.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CMMS11.ShowImageMargin = False
        Me.CMMS11.Size = New System.Drawing.Size(188, 70)
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem18.Text = "Estado de accesorios"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem19.Text = "Estado del filtro de carbón"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem20.Text = "Limpieza Integral"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.ContextMenuStrip = Me.CMMS02
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(160, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 60)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "&Nuevo Equipo o Instrumento"
        Me.ToolTip1.SetToolTip(Me.Button3, "Permite ingresar un nuevo Equipo o Instrumento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.ContextMenuStrip = Me.CMMS01
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Blue
        Me.Button9.Location = New System.Drawing.Point(30, 36)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 61)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "&Calibración de Equipos y/o Instrumentos"
        Me.ToolTip1.SetToolTip(Me.Button9, "Permite la Calibración de Equipos y/o Instrumentos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "además de consultar la fecha próxima, Empresa que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "da el servicio y el método empleado")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button16.ContextMenuStrip = Me.CMMS19
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(331, 219)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(100, 55)
        Me.Button16.TabIndex = 33
        Me.Button16.Text = "Rebanadora de Panes"
        Me.ToolTip1.SetToolTip(Me.Button16, "Formato MS - AP - 19 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Rebanadora de Panes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Accesorios ( Cuchillas, Palanca, etc)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Motor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button17.ContextMenuStrip = Me.CMMS18
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(227, 219)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(100, 55)
        Me.Button17.TabIndex = 32
        Me.Button17.Text = "Equipo Enfriador de agua"
        Me.ToolTip1.SetToolTip(Me.Button17, "Formato MS - AP - 18 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Equipo de Enfriador de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button18.ContextMenuStrip = Me.CMMS17
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(121, 219)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(100, 55)
        Me.Button18.TabIndex = 31
        Me.Button18.Text = "Batidora"
        Me.ToolTip1.SetToolTip(Me.Button18, resources.GetString("Button18.ToolTip"))
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button19.ContextMenuStrip = Me.CMMS16
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(15, 219)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 55)
        Me.Button19.TabIndex = 30
        Me.Button19.Text = "Amazadora o Mezcladora"
        Me.ToolTip1.SetToolTip(Me.Button19, resources.GetString("Button19.ToolTip"))
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button20.ContextMenuStrip = Me.CMMS15
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(437, 159)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 55)
        Me.Button20.TabIndex = 29
        Me.Button20.Text = "Tanque aéreo de 1 m3"
        Me.ToolTip1.SetToolTip(Me.Button20, "Formato MS - AP - 15 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Tanque Aéreo de 1 m3 de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estructura del Reservorio," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza de Rutina," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button21.ContextMenuStrip = Me.CMMS14
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(331, 158)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(100, 55)
        Me.Button21.TabIndex = 28
        Me.Button21.Text = "Afinadora o laminadora"
        Me.ToolTip1.SetToolTip(Me.Button21, resources.GetString("Button21.ToolTip"))
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button22.ContextMenuStrip = Me.CMMS13
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(227, 158)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(100, 55)
        Me.Button22.TabIndex = 27
        Me.Button22.Text = "Divisora / Emboladora"
        Me.ToolTip1.SetToolTip(Me.Button22, resources.GetString("Button22.ToolTip"))
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button23.ContextMenuStrip = Me.CMMS12
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(121, 158)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(100, 55)
        Me.Button23.TabIndex = 26
        Me.Button23.Text = "Balanza digital de 10 g a 5 kg"
        Me.ToolTip1.SetToolTip(Me.Button23, resources.GetString("Button23.ToolTip"))
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button24.ContextMenuStrip = Me.CMMS11
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(15, 158)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 55)
        Me.Button24.TabIndex = 25
        Me.Button24.Text = "Filtro de Agua"
        Me.ToolTip1.SetToolTip(Me.Button24, "Formato MS - AP - 11 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Filtro de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Filtro de Carbón," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button25.ContextMenuStrip = Me.CMMS10
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(437, 97)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(100, 55)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "Olla Eléctrica"
        Me.ToolTip1.SetToolTip(Me.Button25, "Formato MS - AP - 10 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Olla Eléctrica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Sistema Eléctrico," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button26.ContextMenuStrip = Me.CMMS09
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(333, 97)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(100, 55)
        Me.Button26.TabIndex = 23
        Me.Button26.Text = "Moledora de Panes"
        Me.ToolTip1.SetToolTip(Me.Button26, "Formato MS - AP - 09 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Moldedora de Panes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios ( Faja, eje, etc)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del Motor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button27.ContextMenuStrip = Me.CMMS08
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(227, 97)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(100, 55)
        Me.Button27.TabIndex = 22
        Me.Button27.Text = "Congeladora"
        Me.ToolTip1.SetToolTip(Me.Button27, "Formato MS - AP - 08 ( 1,2,3,4,5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Congeladora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios,y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del Motor y Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button28.ContextMenuStrip = Me.CMMS07
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(121, 97)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(100, 55)
        Me.Button28.TabIndex = 21
        Me.Button28.Text = "Refrigeradora"
        Me.ToolTip1.SetToolTip(Me.Button28, "Formato MS - AP - 07 ( 1,2,3,4,5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Refrigeradora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Hermesidad," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Temperatura," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios,y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del Motor y Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button29.ContextMenuStrip = Me.CMMS06
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(15, 97)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(100, 55)
        Me.Button29.TabIndex = 20
        Me.Button29.Text = "Equipo de Ozono"
        Me.ToolTip1.SetToolTip(Me.Button29, "Formato MS - AP - 06 ( 1,2,3,4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento del Equipo de Ozono" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Toma de Aire," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Lámpara UV," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de Accesorios ( Tuberías,acoples,etc)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button30.ContextMenuStrip = Me.CMMS05
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(437, 36)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(100, 55)
        Me.Button30.TabIndex = 19
        Me.Button30.Text = "Bomba de Agua"
        Me.ToolTip1.SetToolTip(Me.Button30, "Formato MS - AP - 05 (1,2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Bomba de Agua" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado del motor y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral")
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button31.ContextMenuStrip = Me.CMMS04
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(333, 36)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 55)
        Me.Button31.TabIndex = 18
        Me.Button31.Text = "Compresora"
        Me.ToolTip1.SetToolTip(Me.Button31, "Formato MS - AP - 04 ( 1,2,3,4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el  Mantenimiento de la Compresora de Aire" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y entre ellas:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Presión del Aire," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Nivel del Aceite," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Condición del motor, y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button32.ContextMenuStrip = Me.CMMS03
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(227, 36)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(100, 55)
        Me.Button32.TabIndex = 17
        Me.Button32.Text = "Balanza de 50 Kg"
        Me.ToolTip1.SetToolTip(Me.Button32, "Formato : MS - AP - 03  ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento de la Balanza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de 50 Kg,entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Base de Plataforma," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Estado de accesorios y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral")
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button33.ContextMenuStrip = Me.CMMS02
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(121, 36)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(100, 55)
        Me.Button33.TabIndex = 16
        Me.Button33.Text = "Horno de Leña"
        Me.ToolTip1.SetToolTip(Me.Button33, "Formato : MS - AP - 02 (1,2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento del Horno a Leña" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza Integral, y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Correcciones o resanes de estructura")
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button34.ContextMenuStrip = Me.CMMS01
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(15, 36)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(100, 55)
        Me.Button34.TabIndex = 15
        Me.Button34.Text = "Horno Eléctrico"
        Me.ToolTip1.SetToolTip(Me.Button34, "Formato: MS - AP - 01 ( 1,2,3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registra el Mantenimiento del Horno Eléctrico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entre ellas : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Limpieza," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Engrase y  Revisión del Motor, y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Chimenea")
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.BorderSize = 5
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(30, 45)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 57)
        Me.Button5.TabIndex = 17
        Me.Button5.Text = "Condiciones Sanitarias de transporte"
        Me.ToolTip1.SetToolTip(Me.Button5, "Formato : HS - AP - 19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite registrar y controlar las condiciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sanitarias de transporte de las Movilidades")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.BorderSize = 5
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(155, 45)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 57)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Distribucción del producto"
        Me.ToolTip1.SetToolTip(Me.Button4, "Formato : HS - AP - 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Registrar y Consultar la Distribuicción" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de  los productos terminados")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.BorderSize = 5
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(65, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 54)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Registro de Quejas de clientes"
        Me.ToolTip1.SetToolTip(Me.Button1, "Formato : HS - AP - 21" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Permite Consultar e Ingresar las diferentes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quejas de Clientes")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnCerrar
        '
        Me.BtnCerrar.Location = New System.Drawing.Point(215, 410)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(142, 35)
        Me.BtnCerrar.TabIndex = 3
        Me.BtnCerrar.Text = "&Cerrar"
        Me.BtnCerrar.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab01)
        Me.TabControl1.Controls.Add(Me.Tab2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(566, 410)
        Me.TabControl1.TabIndex = 2
        '
        'Tab01
        '
        Me.Tab01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tab01.Controls.Add(Me.GroupBox3)
        Me.Tab01.Controls.Add(Me.GroupBox2)
        Me.Tab01.Controls.Add(Me.GroupBox1)
        Me.Tab01.Location = New System.Drawing.Point(4, 22)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab01.Size = New System.Drawing.Size(558, 384)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "Higiene y Capacitación"
        Me.Tab01.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.BtnHS03)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 260)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Otros Registros"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(8, 290)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(542, 77)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Limpieza y desinfección del área de"
        '
        'Tab2
        '
        Me.Tab2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tab2.ContextMenuStrip = Me.CMMS05
        Me.Tab2.Controls.Add(Me.Label1)
        Me.Tab2.Controls.Add(Me.BtnMS19)
        Me.Tab2.Controls.Add(Me.BtnMS18)
        Me.Tab2.Controls.Add(Me.BtnMS17)
        Me.Tab2.Controls.Add(Me.BtnMS16)
        Me.Tab2.Controls.Add(Me.BtnMS15)
        Me.Tab2.Controls.Add(Me.BtnMS14)
        Me.Tab2.Controls.Add(Me.BtnMS13)
        Me.Tab2.Controls.Add(Me.BtnMS12)
        Me.Tab2.Controls.Add(Me.BtnMS11)
        Me.Tab2.Controls.Add(Me.BtnMS10)
        Me.Tab2.Controls.Add(Me.BtnMS09)
        Me.Tab2.Controls.Add(Me.BtnMs08)
        Me.Tab2.Controls.Add(Me.BtnMS07)
        Me.Tab2.Controls.Add(Me.BtnMS06)
        Me.Tab2.Controls.Add(Me.BtnMS05)
        Me.Tab2.Controls.Add(Me.BtnMS04)
        Me.Tab2.Controls.Add(Me.BtnMS03)
        Me.Tab2.Controls.Add(Me.BtnMS02)
        Me.Tab2.Controls.Add(Me.BtnRMHE)
        Me.Tab2.Location = New System.Drawing.Point(4, 22)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab2.Size = New System.Drawing.Size(558, 384)
        Me.Tab2.TabIndex = 1
        Me.Tab2.Text = "Mantenimiento y Saneamiento"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 16)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Registro de Mantenimiento de"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(558, 384)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Calibración"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(136, 54)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(285, 128)
        Me.GroupBox6.TabIndex = 62
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Calibración"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(558, 384)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Transporte"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(153, 90)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 137)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Transporte"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(558, 384)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "Quejas de Clientes"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(175, 109)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(234, 135)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Quejas de Clientes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(504, 340)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "HACCP"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(430, 335)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 38)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "TRIGO"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Monotype Corsiva", 20.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(390, 340)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 33)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Sol"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(12, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(215, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Registro de Mantenimiento de"
        '
        'FrmIngInforme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BtnCerrar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmIngInforme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe"
        Me.CMMS04.ResumeLayout(False)
        Me.CMMS01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.CMHS15.ResumeLayout(False)
        Me.CMHS10.ResumeLayout(False)
        Me.CMHS14.ResumeLayout(False)
        Me.CMHS13.ResumeLayout(False)
        Me.CMHS12.ResumeLayout(False)
        Me.CMHS11.ResumeLayout(False)
        Me.CMMS06.ResumeLayout(False)
        Me.CMMS05.ResumeLayout(False)
        Me.CMMS03.ResumeLayout(False)
        Me.CMMS02.ResumeLayout(False)
        Me.CMMS10.ResumeLayout(False)
        Me.CMMS09.ResumeLayout(False)
        Me.CMMS08.ResumeLayout(False)
        Me.CMMS07.ResumeLayout(False)
        Me.CMMS19.ResumeLayout(False)
        Me.CMMS18.ResumeLayout(False)
        Me.CMMS17.ResumeLayout(False)
        Me.CMMS16.ResumeLayout(False)
        Me.CMMS15.ResumeLayout(False)
        Me.CMMS14.ResumeLayout(False)
        Me.CMMS13.ResumeLayout(False)
        Me.CMMS12.ResumeLayout(False)
        Me.CMMS11.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
