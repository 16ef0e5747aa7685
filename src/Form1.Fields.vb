' Holds the main form's shared state: mode flags, per-button configuration arrays, collections,
' USB identifiers and reference screen sizes. The constructor builds the designer controls, and
' Dispose releases them when the form closes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim IXLATO_URL As String = "http://www.vendor.example"
    Private ReadOnly images(2) As Image
    Dim fileLoaded As Boolean = False
    Dim fileSaved As Boolean = False
    ''' <summary>
    ''' SByte limits these button indices to the range -128 through 127.
    ''' </summary>
    Dim currBtn As SByte = 0
    Dim myBtn As SByte = 0
    Dim BtnRef As New Button
    Dim BtnTxtRef As New TextBox
    Dim FlashMode As Boolean = True
    Dim NightMode As Boolean = True
    Dim IgnMode As Boolean = True
    Dim StandbyMode As Boolean = True
    Dim DayMode As Boolean = True
    Dim PwrBtn As Boolean = True
    Dim BootMode As Boolean = False
    Dim APortsCol As New Collection
    Dim PrgBtnsCol As New Collection
    Dim BtnTextCol As New Collection
    Dim BtnCfgCol As New Collection
    Dim ABtnsCol As New Collection
    Dim DBtnCol As New Collection
    Dim BtnClicked As Boolean = False
    Dim saveProgBtnClicked As Boolean = False
    Dim BtnToPrgm As Integer = 0

    ''' <summary>
    ''' Array bounds are upper indices, so each array holds 30 entries, 0 through 29.
    ''' </summary>
    Dim BtnStruct(29) As ButtonConfig
    Dim SaveBtnStruct(29) As ButtonConfig

    Dim PrgBtn As New Button
    Dim ProgBtnArray(29) As Boolean

    '*****USB Variables*****
    Dim connected As Boolean = False

    Dim VID As Integer = &HFE1E
    Dim PID As Integer = &H1001
    ''' <summary>
    ''' Sized (32), this array has 33 slots, 0 through 32.
    ''' </summary>
    Dim PortsLabels(32) As String
    Dim PortsLabelCol As New Collection

    '******Screen Size Vars*****
    Dim origWidth As Integer = 1204
    Dim origHeight As Integer = 935
    Dim picWidth As Integer = 1182
    Dim picHeight As Integer = 487

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on explicit disposal. MyBase.Dispose sits in
            ' Finally, so the base form is disposed even if components.Dispose throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
