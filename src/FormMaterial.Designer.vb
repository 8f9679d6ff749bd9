<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMaterial
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelParameters As System.Windows.Forms.Label
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMaterialCancel As System.Windows.Forms.Button
    Friend WithEvents TextBoxParameters As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMaterialSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxMaterial As System.Windows.Forms.TextBox
    Friend WithEvents CBComOutput As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CBComBlow As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CBComWorkType As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxComSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CBComSpeedDefault As System.Windows.Forms.CheckBox
    Friend WithEvents CBComPowerDefault As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxComPMax1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CBComEnLaser1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBComEnLaser2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComPMin2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMax2 As System.Windows.Forms.TextBox
    Friend WithEvents CBComEnLaser3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComPMin3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMax3 As System.Windows.Forms.TextBox
    Friend WithEvents CBComEnLaser4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComPMin4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMax4 As System.Windows.Forms.TextBox
    Friend WithEvents CBEngInvert As System.Windows.Forms.CheckBox
    Friend WithEvents CBEngEnOptim As System.Windows.Forms.CheckBox
    Friend WithEvents CBEngOptDirect As System.Windows.Forms.CheckBox
    Friend WithEvents CBEngOptMode As System.Windows.Forms.CheckBox
    Friend WithEvents CBEngSlope As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxEngSlopeLen As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CBEngThickFont As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CBEngType As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngSpace As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CBAutoSyncronize As System.Windows.Forms.CheckBox
    Friend WithEvents GBScanParam As System.Windows.Forms.GroupBox
    Friend WithEvents GBCutParam As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxComType As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCutThroughPower4 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutThroughPower3 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutThroughPower2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutThroughPower As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CBCutThroughMode As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCutOffDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutOnDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutClose As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GBDotParam As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GBPenParam As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutThroughPower6 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCutThroughPower5 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CBComEnLaser6 As System.Windows.Forms.CheckBox
    Friend WithEvents CBComEnLaser5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComPMin5 As System.Windows.Forms.TextBox
    Friend WithEvents CBComEnZ As System.Windows.Forms.CheckBox
    Friend WithEvents CBComEnZDown As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComZDownPos As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBoxComZUpPos As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents CBComEnZUp As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCutSewWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CBCutEnSew As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxComDotInterval As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBoxComZSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBoxComPMin6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMax6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxComPMax5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmin2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutPmin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutPmax1 As System.Windows.Forms.TextBox
    Friend WithEvents CBEngCutDefaultSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutSpeed As System.Windows.Forms.TextBox
    Friend WithEvents CBEngEnCut As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonMaterialUpdate As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutPmin6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmax6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmin5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmax5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmin4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmax4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmin3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEngCutPmax3 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutOffDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutOnDelay As System.Windows.Forms.TextBox
    Friend WithEvents CBEngCutDefaultPower As System.Windows.Forms.CheckBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents CBEngCutBlow As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEngCutClose As System.Windows.Forms.TextBox
End Class
