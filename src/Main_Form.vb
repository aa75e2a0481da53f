' Declares the state and native entry points of the main window's partial class: public appearance
' fields, a string list, the buttons, labels and picture boxes laid out on the form, and two Win32
' functions. The controls are declared WithEvents so event handlers can bind to them through
' Handles clauses, and the two functions are reached by platform invoke with no managed wrapper.
Imports FixWin.ComputerHardwareInfo
Imports Microsoft.Win32
Imports System.Management
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Security.Principal
Imports Microsoft.VisualBasic.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These public fields have no initializers, so they start at their type defaults: Grad1 and
    ''' Grad2 are Color.Empty, GradAngle is 0 and UseGradient is False until some code assigns them.
    ''' </summary>
    Public Grad1 As Color
    Public Grad2 As Color
    Public GradAngle As Integer
    Public UseGradient As Boolean
    ''' <summary>
    ''' xyz is Nothing until a list is assigned to it, so calling Add or reading Count before that
    ''' throws a NullReferenceException.
    ''' </summary>
    Public xyz As List(Of String)

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents turns each control field into a property that detaches handlers from the old
    ''' control and attaches them to the new one when the field is reassigned, so Handles clauses
    ''' keep working.
    ''' </summary>
    Friend WithEvents Button62 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents ResetTCPQF As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents ResetDNSQF As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents ResetStoreCache As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents ResetWinsockQF As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents ResetRBQF As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents ResetWinUpdateQF As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents ResetSettingsQF As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents ResetFirewallQF As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents ResetDefenderQF As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents WindowsSandboxFailedToStart As Button
    Friend WithEvents Label43 As Label
    Friend WithEvents Button70 As Button
    Friend WithEvents WindowsUpdateSpecialError As Button
    Friend WithEvents Label73 As Label
    Friend WithEvents Button73 As Button
    Friend WithEvents TelnetIsNotRecognised As Button
    Friend WithEvents Label74 As Label
    Friend WithEvents Button75 As Button
    Friend WithEvents WslRegisterDistributionFailed As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents Button76 As Button
    Friend WithEvents ResetSoftwareDistribution As Button
    Friend WithEvents SELREFEN_Logo As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents RecycleBinIsGreyedOut As Button
    Friend WithEvents Label76 As Label
    Friend WithEvents Button77 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents BatteryRemainingTime As Button
    Friend WithEvents Label77 As Label
    Friend WithEvents ResetThumbnailCache As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Labelxyz As Label
    Friend WithEvents ReRegisterAllDLLFiles As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents IssuesWithWindowsActivation As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Label79 As Label
    Friend WithEvents WindowsSavingJPGsDownloadedAsJFIFs As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Label48 As Label

    ''' <summary>
    ''' GetDeviceCaps returns one capability value for the device context hdc, chosen by nIndex, so
    ''' hdc must be a valid device context handle.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="GetDeviceCaps")>
    Private Shared Function GetDeviceCaps(ByVal hdc As IntPtr, ByVal nIndex As Int32) As Int32
    End Function

    ''' <summary>
    ''' CharSet.Unicode marshals both format and the returned string as UTF-16, and the search-path
    ''' attribute limits where winbrand.dll is loaded from to the System32 directory.
    ''' </summary>
    <DllImport("winbrand.dll", EntryPoint:="BrandingFormatString", CharSet:=CharSet.Unicode)>
    <DefaultDllImportSearchPaths(DllImportSearchPath.System32)>
    Private Shared Function BrandingFormatString(format As String) As String
    End Function
End Class
