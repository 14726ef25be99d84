Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Resolve_Spiceworks As LinkLabel
    Friend WithEvents Papercut As LinkLabel
    Friend WithEvents Nagios As LinkLabel
    Friend WithEvents Label24 As Label
    Friend WithEvents Ping_Printer_Sytalio_ESC As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents botao_consulta_pedidos_tms As Button
    Friend WithEvents Listbox_pedidos_tms As ListBox
    Friend WithEvents Botão_consulta_clear As Button
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents Botao_consulta_isretail_tms As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents ListBox_Isretail_tms As ListBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Botao_consulta_XML_Netxserver As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents ListBox_XML_to_NetlXserver As ListBox
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents Label32 As Label
    Friend WithEvents Botao_consulta_Sigted As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents ListBox_exportação_sigted As ListBox
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Ping_Printer_Fact_FTF_Sytalio As Button
    Friend WithEvents Label35 As Label
    Friend WithEvents ping_Printer_Crtl_Trafeg_Sytalio As Button
    Friend WithEvents Label36 As Label
    Friend WithEvents ping_Printer_Ctrl_Factu_Sytalio As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents Ping_Printer_Sonae As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Ping_printer_DAF_Sytalio As Button
    Friend WithEvents Label39 As Label
    Friend WithEvents ping_Printer_STI_Sytalio As Button
    Friend WithEvents Label40 As Label
    Friend WithEvents ping_Printer_APAC_Sytalio As Button
    Friend WithEvents Label41 As Label
    Friend WithEvents ping_Printer_ESC_Bridetix As Button
    Friend WithEvents Label42 As Label
    Friend WithEvents ping_Printer_Facturação_Bridetix As Button
    Friend WithEvents Label43 As Label
    Friend WithEvents Ping_Printer_Log_Bridetix As Button
    Friend WithEvents ping_Printer_FTF_Bridetix As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label

End Class
