Imports System.Windows.Forms.DataVisualization.Charting
Imports Gold_DriveSpace.workIni
Imports System.IO
Imports Gold_DriveSpace.Resources
Imports Microsoft.WindowsAPICodePack.Taskbar


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonBorderEdge5 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge7 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge8 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Radio buttons in the same container exclude each other, so KB and MB stay a single choice
    ''' only while both share one parent.
    ''' </summary>
    Friend WithEvents rbKB As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbMB As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Public netverze As String 'Při kontrole atualizací se vypíše síťová verze programu.

    ''' <summary>
    ''' A Code Pack jump list needs taskbar support from the operating system, and changes made to
    ''' it appear only after Refresh is called on it.
    ''' </summary>
    Public MYjumplist As JumpList

    'Tato pomocná proměných je zde umístěna pro možnost editace dialogu pro daný disk.
    Dim drive As DriveInfo

    'Pomocná proměnná pro velikou SložkaVelikost, kterou není možnost ukládat v iniFile.. Značka<;;>

    'Kontrola složek
    Dim temppath As String 'Do této proměnné se vkládají zpracované odkazy pro lepší kontrolu.
    ''' <summary>
    ''' The sum is a Long so large folders fit. An Integer would overflow after 2,147,483,647 bytes,
    ''' about 2 GiB, while a Long goes up to about 9.2 × 10^18 bytes. The total has to be reset
    ''' before each folder is counted, or the next folder includes the previous sizes.
    ''' </summary>
    Dim tempsize As Long 'Zde se sčítají velikosti podsložek a poté se zapíšou do pole Složka velikost.

    ''' <summary>
    ''' This is a String, so comparisons are textual: "0", "False" and "false" are all different
    ''' values. Any code that sets it and any code that reads it must use exactly the same spelling.
    ''' </summary>
    Public InternCommand As String '0-Automatická kontrola disku.. False-Automatická kontrola celého počítače

    'Zapisování tabulek.

End Class
