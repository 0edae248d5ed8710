Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Form7
    Public WithEvents F7Command4 As System.Windows.Forms.Button
    Public WithEvents F7Command1 As System.Windows.Forms.Button
    Public WithEvents F7Command2 As System.Windows.Forms.Button
    Public WithEvents SitenKei1 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_8 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_8 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_7 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_7 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_6 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_6 As System.Windows.Forms.TextBox
    Public WithEvents IraiNo1 As System.Windows.Forms.TextBox
    Public WithEvents Honsu1 As System.Windows.Forms.TextBox
    Public WithEvents HenKazu1 As System.Windows.Forms.TextBox
    Public WithEvents Size1 As System.Windows.Forms.ComboBox
    Public WithEvents _HenNagasa1_5 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_5 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_4 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_4 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_3 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_3 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_2 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_2 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa1_1 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo1_1 As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_8 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_8 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_7 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_7 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_6 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_6 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents SetudanNagasa1 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_5 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_5 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_4 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_4 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_3 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_3 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_2 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_2 As System.Windows.Forms.Label
    Public WithEvents _Stopper1_1 As System.Windows.Forms.Label
    Public WithEvents _MageKakudo1_1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents F7Command3 As System.Windows.Forms.Button
    Public WithEvents SitenKei2 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_8 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_7 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_6 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_5 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_4 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_3 As System.Windows.Forms.TextBox
    Public WithEvents _HenNagasa2_2 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_8 As System.Windows.Forms.TextBox
    Public WithEvents _NaiKakudo2_7 As System.Windows.Forms.TextBox

End Class
