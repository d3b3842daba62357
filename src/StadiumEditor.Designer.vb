<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StadiumEditor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DECRedit As TextBox
    Friend WithEvents NOVRedit As TextBox
    Friend WithEvents OCTRedit As TextBox
    Friend WithEvents SEPRedit As TextBox
    Friend WithEvents AUGRedit As TextBox
    Friend WithEvents JULRedit As TextBox
    Friend WithEvents JUNRedit As TextBox
    Friend WithEvents MAYRedit As TextBox
    Friend WithEvents APRRedit As TextBox
    Friend WithEvents MARRedit As TextBox
    Friend WithEvents FEBRedit As TextBox
    Friend WithEvents JANRedit As TextBox
    Friend WithEvents DECTedit As TextBox
    Friend WithEvents NOVTedit As TextBox
    Friend WithEvents OCTTedit As TextBox
    Friend WithEvents SEPTedit As TextBox
    Friend WithEvents AUGTedit As TextBox
    Friend WithEvents JULTedit As TextBox
    Friend WithEvents JUNTedit As TextBox
    Friend WithEvents MAYTedit As TextBox
    Friend WithEvents APRTedit As TextBox
    Friend WithEvents MARTedit As TextBox
    Friend WithEvents FEBTedit As TextBox
    Friend WithEvents JANTedit As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents isretractable As CheckBox
    Friend WithEvents isadome As CheckBox
    Friend WithEvents Stadiumnameload As TextBox
    Friend WithEvents citynameload As TextBox
    Friend WithEvents presetplacelist As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents capacityload As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents windSpeedBox As ComboBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LoadFromTeam As Button
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
End Class
