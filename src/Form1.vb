' Declares the state of a Windows Forms window: two fields for starting an external process, a
' container for non-visual components, and a long set of buttons, labels, link labels, list boxes
' and one timer. Every control field is declared WithEvents, so any method in the class with a
' Handles clause on that field is attached when the field is assigned and detached when it is
' replaced. The import lets code in the class use the network information types, such as Ping,
' without qualifying them. Because the class is Partial, these declarations merge with any other
' Partial Class Form1 declarations in the project into one type that inherits Form.
Imports System.Net.NetworkInformation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes these fields private to Form1. Both start as Nothing, so code must
    ''' create them before use, and they keep their values across handlers for the life of the form.
    ''' </summary>
    Dim psi As System.Diagnostics.ProcessStartInfo
    Dim cmd As System.Diagnostics.Process

    'Exigido pelo Windows Form Designer
    ''' <summary>
    ''' This holds the form's non-visual components, unlike the controls in Controls.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach each control. WithEvents means assigning a
    ''' new instance moves every Handles subscription to the new object.
    ''' </summary>
    Friend WithEvents Ping_Printer_Aguda As Button
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Ping_Ip_Publico As Button
    Friend WithEvents Label50 As Label
    Friend WithEvents ping_Printer_manutenção As Button
    Friend WithEvents Label51 As Label
    Friend WithEvents Ping_TMS As Button
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents MeuIP As Label
    Friend WithEvents Open_Txt_Files As Button
    ''' <summary>
    ''' A ListBox shows its Items collection. Adding entries from another thread requires Invoke,
    ''' since Windows Forms controls must be touched on the thread that created them.
    ''' </summary>
    Friend WithEvents ListBox_importados_primavera As ListBox
    Friend WithEvents consulta_import_primavera As Button
    Friend WithEvents clear_prim_impo As Button
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents ListBox_entradas_Primavera As ListBox
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents AP2fef As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label_Email_Kerio As Label
    Friend WithEvents LinkLabelSAPIGLO As LinkLabel
    Friend WithEvents Label_Portal_Sytalio As Label
    Friend WithEvents LabelXeroxAPACFrigo As Label
    Friend WithEvents ButtonPingXeroxAPACFri As Button
    Friend WithEvents datahora As Label
    Friend WithEvents Labelempgest As Label
    Friend WithEvents Labelempest As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread only while Enabled is True, so a Handles
    ''' Timer1.Tick method can update the labels directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label_Aguda_Rico_Reserva As Label
    Friend WithEvents Button_Pinga_Richo_Aguda As Button
    Friend WithEvents York_Maquina_virtual As Label
    Friend WithEvents York_Conversor As Label
    Friend WithEvents ListBox_erros_Primavera As ListBox
    Friend WithEvents LinkLabel_erros_Primavera_Sytalio As LinkLabel
    Friend WithEvents Button_erros_primavera_sytalio As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    ''' <summary>
    ''' Like every field above, these labels are Nothing until an instance is assigned, and reading
    ''' a property before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label27 As Label
End Class
