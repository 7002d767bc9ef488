<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents mfalink As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Command7 As System.Windows.Forms.Button
    Public WithEvents Command8 As System.Windows.Forms.Button
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents Command11 As System.Windows.Forms.Button
    Public WithEvents Command12 As System.Windows.Forms.Button
    Public WithEvents Command13 As System.Windows.Forms.Button
    Public WithEvents Command14 As System.Windows.Forms.Button
    Public WithEvents Command15 As System.Windows.Forms.Button
    Public WithEvents Command16 As System.Windows.Forms.Button
    Public WithEvents Command17 As System.Windows.Forms.Button
    Public WithEvents Command18 As System.Windows.Forms.Button
    Public WithEvents Command19 As System.Windows.Forms.Button
    Public WithEvents Command20 As System.Windows.Forms.Button
    Public WithEvents Command21 As System.Windows.Forms.Button
    Public WithEvents Command22 As System.Windows.Forms.Button
    Public WithEvents Command23 As System.Windows.Forms.Button
    Public WithEvents Command24 As System.Windows.Forms.Button
    Public WithEvents Command25 As System.Windows.Forms.Button
    Public WithEvents Command26 As System.Windows.Forms.Button
    Public WithEvents Command27 As System.Windows.Forms.Button
    Public WithEvents Command28 As System.Windows.Forms.Button
    Public WithEvents Command29 As System.Windows.Forms.Button
    Public WithEvents Command30 As System.Windows.Forms.Button
    Public WithEvents Command31 As System.Windows.Forms.Button
    Public WithEvents Command32 As System.Windows.Forms.Button
    Public WithEvents Command33 As System.Windows.Forms.Button
    Public WithEvents Command34 As System.Windows.Forms.Button
    Public WithEvents Command35 As System.Windows.Forms.Button
    Public WithEvents Command36 As System.Windows.Forms.Button
    Public WithEvents Command37 As System.Windows.Forms.Button
    Public WithEvents Command38 As System.Windows.Forms.Button
    Public WithEvents Command39 As System.Windows.Forms.Button
    Public WithEvents Command40 As System.Windows.Forms.Button
    Public WithEvents Command41 As System.Windows.Forms.Button
    Public WithEvents Command42 As System.Windows.Forms.Button
    Public WithEvents Command43 As System.Windows.Forms.Button
    Public WithEvents Command44 As System.Windows.Forms.Button
    Public WithEvents Command45 As System.Windows.Forms.Button
    Public WithEvents Command46 As System.Windows.Forms.Button
    Public WithEvents Command47 As System.Windows.Forms.Button
    Public WithEvents Command48 As System.Windows.Forms.Button
    Public WithEvents Command49 As System.Windows.Forms.Button
    Public WithEvents Command50 As System.Windows.Forms.Button
    Public WithEvents Command51 As System.Windows.Forms.Button
    Public WithEvents Command52 As System.Windows.Forms.Button
    Public WithEvents Command53 As System.Windows.Forms.Button
    Public WithEvents Command54 As System.Windows.Forms.Button
    Public WithEvents Command55 As System.Windows.Forms.Button
    Public WithEvents Command56 As System.Windows.Forms.Button
    Public WithEvents Command57 As System.Windows.Forms.Button
    Public WithEvents Command58 As System.Windows.Forms.Button
    Public WithEvents Command59 As System.Windows.Forms.Button
    Public WithEvents Command60 As System.Windows.Forms.Button
    Public WithEvents Command61 As System.Windows.Forms.Button
    Public WithEvents Command62 As System.Windows.Forms.Button
    Public WithEvents Command63 As System.Windows.Forms.Button
    Public WithEvents Command64 As System.Windows.Forms.Button
    Public WithEvents Command65 As System.Windows.Forms.Button
    Public WithEvents Command66 As System.Windows.Forms.Button
    Public WithEvents Command67 As System.Windows.Forms.Button
    Public WithEvents Command68 As System.Windows.Forms.Button
    Public WithEvents Command69 As System.Windows.Forms.Button
    Public WithEvents Command70 As System.Windows.Forms.Button
    Public WithEvents Command71 As System.Windows.Forms.Button
    Public WithEvents Command72 As System.Windows.Forms.Button
    Public WithEvents Command73 As System.Windows.Forms.Button
    Public WithEvents Command74 As System.Windows.Forms.Button
    Public WithEvents Command75 As System.Windows.Forms.Button
    Public WithEvents Command76 As System.Windows.Forms.Button
    Public WithEvents Command77 As System.Windows.Forms.Button
    Public WithEvents Command78 As System.Windows.Forms.Button
    Public WithEvents Command79 As System.Windows.Forms.Button
    Public WithEvents Command80 As System.Windows.Forms.Button
    Public WithEvents Command81 As System.Windows.Forms.Button
    Public WithEvents Command82 As System.Windows.Forms.Button
    Public WithEvents Command83 As System.Windows.Forms.Button
    Public WithEvents Command84 As System.Windows.Forms.Button
    Public WithEvents Command85 As System.Windows.Forms.Button
    Public WithEvents Command86 As System.Windows.Forms.Button
    Public WithEvents Command87 As System.Windows.Forms.Button
    Public WithEvents Command88 As System.Windows.Forms.Button
    Public WithEvents Command89 As System.Windows.Forms.Button
    Public WithEvents Command90 As System.Windows.Forms.Button
    Public WithEvents Command91 As System.Windows.Forms.Button
    Public WithEvents Command92 As System.Windows.Forms.Button
    Public WithEvents Command93 As System.Windows.Forms.Button
    Public WithEvents Command94 As System.Windows.Forms.Button
    Public WithEvents Command95 As System.Windows.Forms.Button
    Public WithEvents Command96 As System.Windows.Forms.Button
    Public WithEvents Command97 As System.Windows.Forms.Button
    Public WithEvents Command98 As System.Windows.Forms.Button
    Public WithEvents Command99 As System.Windows.Forms.Button
    Public WithEvents Command100 As System.Windows.Forms.Button
    Public WithEvents Command101 As System.Windows.Forms.Button
    Public WithEvents Command102 As System.Windows.Forms.Button
    Public WithEvents Command103 As System.Windows.Forms.Button
    Public WithEvents Command104 As System.Windows.Forms.Button
    Public WithEvents Command105 As System.Windows.Forms.Button
    Public WithEvents Command106 As System.Windows.Forms.Button
    Public WithEvents Command107 As System.Windows.Forms.Button
    Public WithEvents Command108 As System.Windows.Forms.Button
    Public WithEvents Command109 As System.Windows.Forms.Button
    Public WithEvents Command110 As System.Windows.Forms.Button
    Public WithEvents Command111 As System.Windows.Forms.Button
    Public WithEvents Command112 As System.Windows.Forms.Button
    Public WithEvents Command113 As System.Windows.Forms.Button
    Public WithEvents Command114 As System.Windows.Forms.Button
    Public WithEvents Command115 As System.Windows.Forms.Button
    Public WithEvents Command116 As System.Windows.Forms.Button
    Public WithEvents Command117 As System.Windows.Forms.Button
    Public WithEvents Command118 As System.Windows.Forms.Button
    Public WithEvents lblname As System.Windows.Forms.Label
    Public WithEvents lblnum As System.Windows.Forms.Label
    Public WithEvents lblAtomic As System.Windows.Forms.Label
    Public WithEvents lblOxidation As System.Windows.Forms.Label
    Public WithEvents lblMelting As System.Windows.Forms.Label
    Public WithEvents lblBoiling As System.Windows.Forms.Label
    Public WithEvents lblDensity As System.Windows.Forms.Label
    Public WithEvents lblElectro As System.Windows.Forms.Label
    Public WithEvents lblrad As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblkind As System.Windows.Forms.Label
    Public WithEvents lblelement As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents mfalink2 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
End Class
