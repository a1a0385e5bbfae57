' Holds the form's shared state: readers for three ini files, program flags, a folder-size table,
' and flags for whether folder and file checks are finished. The constructor builds the designer
' components, and Dispose releases them before disposing the base form.
Imports System.ComponentModel
Imports Microsoft.WindowsAPICodePack.Shell
Imports DevExpress.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports WindowsFormsApplication16
Imports System.Security
Imports Microsoft
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public pcverze As String = "6.01"

    ''' <summary>
    ''' Each reader's path is built from the application directory, so the ini files are expected
    ''' beside the executable.
    ''' </summary>
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Public iniFolder As New workIni.IniReader(My.Application.Info.DirectoryPath & "\FSize.ini") 'načtení nastavení
    Public iniFile As New workIni.IniReader(My.Application.Info.DirectoryPath & "\FiSize.ini") 'načtení nastavení
    Public oznaceniprogramu As String = "6460"
    Public aktivováno As SByte = -1
    Public Aktualizovat As SByte = -1

    Public actPointPage As String = "http://miniaplikace.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://activation.example/aktivace/GDS_60"

    Public timOProgramu_ID_mess As Integer = 0


    Private setGraphicsEffects As Boolean = True

    ''' <summary>
    ''' Při vyvolání nekativačního formu nemá být volán list při zavření formu (kvůli změně jazyku v nastavení)
    ''' </summary>
    ''' <remarks></remarks>
    Private vyvoláníNeaktivace As Boolean = False

    ''' <summary>
    ''' VB array bounds are inclusive upper bounds, so this is 100000 rows by two columns.
    ''' </summary>
    Private SložkaVelikost(99999, 1) As String

    ''' <summary>
    ''' Číslo toho jestli byl začátek už rozpočítán
    ''' </summary>
    ''' <remarks></remarks>
    Private savekontrola As Integer = -1
    ''' <summary>
    ''' Starts at -1 like savekontrola above.
    ''' </summary>
    Private savekontrolaFile As Integer = -1

    Private kontrolaSložekHotova As Boolean = False
    Private kontrolaSouborůHotova As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
