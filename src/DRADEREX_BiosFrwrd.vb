Imports JalraVik.DRADEREX_BiosWIN



Public Class DRADEREX_BiosFrwrd

    Sub DRADEREX_BiosFrwrdMain()

    End Sub

    Sub CloseGraphic()
        Select Case Bios2Type
            Case 1
                DRADEREX_SnglBios.Close()
            Case 2
                DRADEREX_DblDlyBios.Close()
            Case 3
                DRADEREX_SnglYrlyBios.Close()
            Case 4
                DRADEREX_DblYrlyBios.Close()
        End Select
    End Sub

    Sub DRADEREX_BiosSDFrwrd()

    End Sub

    Sub OpenGraphic()
        Select Case Bios2Type
            Case 0
                DRADEREX_BiosSDFrwrd()
                DRADEREX_PickBios.Show()
            Case 1
                ' The chart date is copied in before Show so the reopened chart starts there.
                DRADEREX_SnglBios.SDChrtDay = ChrtDay
                DRADEREX_SnglBios.BiosSDMNTH = BioMonth
                DRADEREX_SnglBios.SDChrtYear = ChrtYear
                DRADEREX_SnglBios.Show()
            Case 2
                DRADEREX_DblDlyBios.DDChrtDay = ChrtDay
                DRADEREX_DblDlyBios.BiosDDMNTH = BioMonth
                DRADEREX_DblDlyBios.DDChrtYear = ChrtYear
                DRADEREX_DblDlyBios.Show()
            Case 3
                DRADEREX_SnglYrlyBios.Show()
            Case 4
                DRADEREX_DblYrlyBios.Show()
        End Select
        ' This pass-through window exists only to trigger the reopen, so it closes itself once the
        ' chart is shown. Back to Normal first: Mono's Show still sets a minimized window's state
        ' once Load returns, and a closed window has no handle left for it.
        WindowState = FormWindowState.Normal
        Close()
    End Sub

    Private Sub DRADEREX_BiosYrFrward()

    End Sub


    Private Sub DRADEREX_BiosFrwrd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing first lets the Show that follows open a fresh instance of the chart form, so it
        ' redraws. Type 0 has nothing to close.
        CloseGraphic()
        OpenGraphic()
    End Sub


End Class
