' Acts as a launcher window: each menu item writes a task code into the shared CodigoU, disables
' this window and shows FrmMS, while the buttons open other forms or close this one. Every code is
' today's date as text followed by a fixed suffix, so the same item gives a different code on
' another day. CodigoU is assigned before FrmMS.Show runs, so any read of it by FrmMS during or
' after Show sees the value for the item just chosen. Every opener leaves this window disabled,
' and the close button hands control back to FrmAPPCC.
Partial Public Class FrmIngInforme
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes this window and returns the user to FrmAPPCC.
    ''' </summary>
    Private Sub BtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerrar.Click
        ' FrmAPPCC is re-enabled and focused before Me.Close, so the user is not left with only a
        ' window that ignores input once this one is gone.
        FrmAPPCC.Enabled = True
        FrmAPPCC.Focus()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens FrmControlPlagas the same way the other openers work: this window is disabled first,
    ''' then the target is shown and brought to the front.
    ''' </summary>
    Private Sub BtnHS01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        FrmControlPlagas.Show()
        FrmControlPlagas.Focus()

    End Sub

    ''' <summary>
    ''' Fills three separate codes, CodigoVHEU1 to CodigoVHEU3, before opening FrmHEU, instead of
    ''' the single CodigoU used by the menu items.
    ''' </summary>
    Private Sub BtnHEU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'SE GENERAN AUTOMATICAMENTE CODIGOS***************************************************************
        CodigoVHEU1 = Date.Today.Date & ("HS09-01")
        CodigoVHEU2 = Date.Today.Date & ("HS09-02")
        CodigoVHEU3 = Date.Today.Date & ("HS09-03")

        'Se abre el form para el mantenimiento de los equipos--------------------------------------------------
        Me.Enabled = False
        FrmHEU.Show()
        FrmHEU.Focus()
    End Sub

    ''' <summary>
    ''' This and every following menu handler follow one pattern: set CodigoU, disable this window,
    ''' show FrmMS and focus it; only the suffix text differs between them.
    ''' </summary>
    Private Sub PresiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresiónToolStripMenuItem.Click
        ' Date.Today.Date has no time part, and concatenating a Date with & converts it using the
        ' machine's short date format, so the prefix depends on regional settings; the result is
        ' that date text with "MS04-1" appended directly, with no separator.
        CodigoU = Date.Today.Date & ("MS04-1")
        ' The window is disabled before FrmMS appears, so the user cannot pick a second item and
        ' overwrite CodigoU while FrmMS is working with the first.
        Me.Enabled = False
        ' FrmMS names one shared object for all these handlers, so each item reuses that same
        ' window and only CodigoU tells them apart.
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub NivelAceiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NivelAceiteToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS04-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub CondiciónDelMotorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CondiciónDelMotorToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS04-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub LimpiezaIntegralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS04-4")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' The MS01 items carry a third segment, such as MS01-01-1 and MS01-02-1, so the suffix length,
    ''' and with it the length of CodigoU, varies by item as well as by date format.
    ''' </summary>
    Private Sub LimpiezaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS01-01-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub EngraseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EngraseToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS01-01-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ChimeneaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChimeneaToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS01-01-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' Same as the handler for the MS01-01 cleaning item, but for the MS01-02 group; the item names
    ''' end in 1 to tell the two menus apart.
    ''' </summary>
    Private Sub LimpiezaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS01-02-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub EngraseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EngraseToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS01-02-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ChimeneaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChimeneaToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS01-02-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' MS02 codes have two segments again: MS02-1 and MS02-2.
    ''' </summary>
    Private Sub LimpiezaIntegralToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS02-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub CorreccionesOResanesDeEstructuraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorreccionesOResanesDeEstructuraToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS02-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' Here FrmHS03 is shown before this window is disabled, the opposite order from the menu
    ''' handlers; either way, this window ends up disabled with the new form on top.
    ''' </summary>
    Private Sub BtnHS03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHS03.Click
        FrmHS03.Show()
        Me.Enabled = False
        FrmHS03.Focus()
    End Sub

    ''' <summary>
    ''' Opens FrmHS05 in the same order as the FrmHS03 button, and sets no code.
    ''' </summary>
    Private Sub BtnHS05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmHS05.Show()
        Me.Enabled = False
        FrmHS05.Focus()
    End Sub

    ''' <summary>
    ''' MS03 group: the platform base, accessories and full cleaning items map to MS03-1, MS03-2 and
    ''' MS03-3.
    ''' </summary>
    Private Sub BaseDePlataformaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseDePlataformaToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS03-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub EstadoDeAccesoriosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstadoDeAccesoriosToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS03-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub LimpiezaIntegralToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem2.Click
        CodigoU = Date.Today.Date & ("MS03-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' MS05 group: motor and accessories gives MS05-1, and full cleaning gives MS05-2.
    ''' </summary>
    Private Sub EstadoDelMotorYAccesoriosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstadoDelMotorYAccesoriosToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS05-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub LimpiezaIntegralToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem3.Click
        CodigoU = Date.Today.Date & ("MS05-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' The generic ToolStripMenuItem names carry no meaning here; only the suffix set in each
    ''' handler identifies the task, here MS10-1.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS10-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        CodigoU = Date.Today.Date & ("MS10-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' Third item of the MS10 group, after ToolStripMenuItem1 and ToolStripMenuItem2.
    ''' </summary>
    Private Sub EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstadoDeAccesoriosResistenciaPlatilloEtcToolStripMenuItem.Click
        CodigoU = Date.Today.Date & ("MS10-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' MS08 group runs from MS08-1 to MS08-5 across ToolStripMenuItem3 to ToolStripMenuItem5 and
    ''' two named items.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        CodigoU = Date.Today.Date & ("MS08-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        CodigoU = Date.Today.Date & ("MS08-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        CodigoU = Date.Today.Date & ("MS08-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub CondiciónDelMotorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CondiciónDelMotorToolStripMenuItem1.Click
        CodigoU = Date.Today.Date & ("MS08-4")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    ''' <summary>
    ''' Fifth MS08 item; it closes the group started by ToolStripMenuItem3.
    ''' </summary>
    Private Sub LimpiezaIntegralToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem4.Click
        CodigoU = Date.Today.Date & ("MS08-5")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' MS07 group: ToolStripMenuItem6 to ToolStripMenuItem10 map in order to MS07-1 through MS07-5.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        CodigoU = Date.Today.Date & ("MS07-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        CodigoU = Date.Today.Date & ("MS07-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        CodigoU = Date.Today.Date & ("MS07-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        CodigoU = Date.Today.Date & ("MS07-4")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        CodigoU = Date.Today.Date & ("MS07-5")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    ''' <summary>
    ''' MS06 handlers appear out of order in the file (MS06-2 before MS06-1), which does not matter
    ''' because each handler is bound to its own item through Handles.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        CodigoU = Date.Today.Date & ("MS06-2")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        CodigoU = Date.Today.Date & ("MS06-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        CodigoU = Date.Today.Date & ("MS06-3")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        CodigoU = Date.Today.Date & ("MS06-4")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
    ''' <summary>
    ''' MS09-1 is the only code in its group, and like every other menu code it is rebuilt from
    ''' today's date on each click.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        CodigoU = Date.Today.Date & ("MS09-1")
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

End Class
