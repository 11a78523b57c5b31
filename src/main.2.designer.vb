Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents pTBC1 As System.Windows.Forms.Panel
    Friend WithEvents pTBC2 As System.Windows.Forms.Panel
    Friend WithEvents TBC1 As System.Windows.Forms.TabControl
    Friend WithEvents tp11 As System.Windows.Forms.TabPage
    Friend WithEvents lista_series As System.Windows.Forms.DataGridView
    Friend WithEvents tp12 As System.Windows.Forms.TabPage
    Friend WithEvents TBC2 As System.Windows.Forms.TabControl
    Friend WithEvents tpCHAPTERS As System.Windows.Forms.TabPage
    Friend WithEvents lista_capitulos As System.Windows.Forms.DataGridView
    Friend WithEvents tpACTORS As System.Windows.Forms.TabPage
    Friend WithEvents tpFANART As System.Windows.Forms.TabPage
    Friend WithEvents tpBANNERS As System.Windows.Forms.TabPage
    Friend WithEvents tpPOSTERS As System.Windows.Forms.TabPage
    Friend WithEvents lista_actores1 As System.Windows.Forms.DataGridView
    Friend WithEvents lista_actores2 As System.Windows.Forms.DataGridView
    Friend WithEvents cbAddSerie As PhoenixCtrls.ColorButton
    Friend WithEvents btnChapters As PhoenixCtrls.ColorButton
    Friend WithEvents btnRemove1 As PhoenixCtrls.ColorButton
    Friend WithEvents btnRemove2 As PhoenixCtrls.ColorButton
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents ptools2 As PhoenixCtrls.ColorPanel
    Friend WithEvents btnLoadDir As PhoenixCtrls.ColorButton
    Friend WithEvents btnEditMainPict As PhoenixCtrls.ColorButton
    Friend WithEvents cBANNERS As System.Windows.Forms.ListView
    Friend WithEvents cFANART As System.Windows.Forms.ListView
    Friend WithEvents CPOSTERS As System.Windows.Forms.ListView
    Friend WithEvents tpACTORSIMG As System.Windows.Forms.TabPage
    Friend WithEvents cACTORS As System.Windows.Forms.ListView
    Friend WithEvents disp_banners As System.Windows.Forms.ImageList
    Friend WithEvents disp_fanart As System.Windows.Forms.ImageList
    Friend WithEvents disp_posters As System.Windows.Forms.ImageList
    Friend WithEvents disp_actors As System.Windows.Forms.ImageList
    Friend WithEvents btnUpdateMultimedia As PhoenixCtrls.ColorButton
    Friend WithEvents ptitulo As PhoenixCtrls.ColorPanel
    Friend WithEvents btn_d_banners As PhoenixCtrls.ColorButton
    Friend WithEvents btn_d_fanart As PhoenixCtrls.ColorButton
    Friend WithEvents btn_d_posters As PhoenixCtrls.ColorButton
    Friend WithEvents btn_d_actors As PhoenixCtrls.ColorButton
    Friend WithEvents tpSYNOPSIS As System.Windows.Forms.TabPage
    Friend WithEvents barra_estado_main As System.Windows.Forms.ProgressBar
    Friend WithEvents panel_estado_main As PhoenixCtrls.ColorPanel
    Friend WithEvents CARGA1 As System.Windows.Forms.Label
    Friend WithEvents panel_estado_actors As PhoenixCtrls.ColorPanel
    Friend WithEvents barra_estado_actors As System.Windows.Forms.ProgressBar
    Friend WithEvents CARGA2 As System.Windows.Forms.Label
    Friend WithEvents panel_estado_banners As PhoenixCtrls.ColorPanel
    Friend WithEvents barra_estado_banners As System.Windows.Forms.ProgressBar
    Friend WithEvents CARGA3 As System.Windows.Forms.Label

End Class
