Partial Class Form6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents SitenKei3 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo3_5 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo3_4 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo3_3 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo3_2 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa3_5 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa3_4 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa3_3 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa3_2 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo3_1 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa3_1 As System.Windows.Forms.TextBox
    Public WithEvents Size3 As System.Windows.Forms.ComboBox
    Public WithEvents HenKazu3 As System.Windows.Forms.TextBox
    Public WithEvents Honsu3 As System.Windows.Forms.TextBox
    Public WithEvents IraiNo3 As System.Windows.Forms.TextBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents _Stopper3_5 As System.Windows.Forms.Label
    Public WithEvents _Stopper3_4 As System.Windows.Forms.Label
    Public WithEvents _Stopper3_3 As System.Windows.Forms.Label
    Public WithEvents _Stopper3_2 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo3_5 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo3_4 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo3_3 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo3_2 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo3_1 As System.Windows.Forms.Label
    Public WithEvents _Stopper3_1 As System.Windows.Forms.Label
    Public WithEvents SetudanNagasa3 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents SitenKei2 As System.Windows.Forms.TextBox
    Public WithEvents IraiNo2 As System.Windows.Forms.TextBox
    Public WithEvents Honsu2 As System.Windows.Forms.TextBox
    Public WithEvents HenKazu2 As System.Windows.Forms.TextBox
    Public WithEvents Size2 As System.Windows.Forms.ComboBox
    Public WithEvents _HenNagasa2_5 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_5 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_4 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_4 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_3 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_3 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_2 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_2 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_1 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_1 As System.Windows.Forms.TextBox
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents SetudanNagasa2 As System.Windows.Forms.Label
    Public WithEvents _Stopper2_5 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo2_5 As System.Windows.Forms.Label
    Public WithEvents _Stopper2_4 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo2_4 As System.Windows.Forms.Label
    Public WithEvents _Stopper2_3 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo2_3 As System.Windows.Forms.Label
    Public WithEvents _Stopper2_2 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo2_2 As System.Windows.Forms.Label
End Class
