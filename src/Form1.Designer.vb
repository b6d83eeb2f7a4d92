<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單.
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

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改.
    '請勿使用程式碼編輯器進行修改.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AxBeauGaugeCtrlTrial1 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial2 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial3 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial4 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial5 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial6 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial7 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial8 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial9 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial10 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial11 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial12 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial13 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AxBeauGaugeCtrlTrial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxBeauGaugeCtrlTrial1
        '
        Me.AxBeauGaugeCtrlTrial1.Enabled = True
        Me.AxBeauGaugeCtrlTrial1.Location = New System.Drawing.Point(8, 10)
        Me.AxBeauGaugeCtrlTrial1.Name = "AxBeauGaugeCtrlTrial1"
        Me.AxBeauGaugeCtrlTrial1.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial1.Size = New System.Drawing.Size(140, 140)
        Me.AxBeauGaugeCtrlTrial1.TabIndex = 0
        '
        'AxBeauGaugeCtrlTrial2
        '
        Me.AxBeauGaugeCtrlTrial2.Enabled = True
        Me.AxBeauGaugeCtrlTrial2.Location = New System.Drawing.Point(154, 10)
        Me.AxBeauGaugeCtrlTrial2.Name = "AxBeauGaugeCtrlTrial2"
        Me.AxBeauGaugeCtrlTrial2.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial2.Size = New System.Drawing.Size(140, 140)
        Me.AxBeauGaugeCtrlTrial2.TabIndex = 1
        '
        'AxBeauGaugeCtrlTrial3
        '
        Me.AxBeauGaugeCtrlTrial3.Enabled = True
        Me.AxBeauGaugeCtrlTrial3.Location = New System.Drawing.Point(300, 10)
        Me.AxBeauGaugeCtrlTrial3.Name = "AxBeauGaugeCtrlTrial3"
        Me.AxBeauGaugeCtrlTrial3.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial3.Size = New System.Drawing.Size(140, 140)
        Me.AxBeauGaugeCtrlTrial3.TabIndex = 2
        '
        'AxBeauGaugeCtrlTrial4
        '
        Me.AxBeauGaugeCtrlTrial4.Enabled = True
        Me.AxBeauGaugeCtrlTrial4.Location = New System.Drawing.Point(446, 10)
        Me.AxBeauGaugeCtrlTrial4.Name = "AxBeauGaugeCtrlTrial4"
        Me.AxBeauGaugeCtrlTrial4.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial4.Size = New System.Drawing.Size(140, 140)
        Me.AxBeauGaugeCtrlTrial4.TabIndex = 3
        '
        'AxBeauGaugeCtrlTrial5
        '
        Me.AxBeauGaugeCtrlTrial5.Enabled = True
        Me.AxBeauGaugeCtrlTrial5.Location = New System.Drawing.Point(446, 161)
        Me.AxBeauGaugeCtrlTrial5.Name = "AxBeauGaugeCtrlTrial5"
        Me.AxBeauGaugeCtrlTrial5.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial5.Size = New System.Drawing.Size(140, 65)
        Me.AxBeauGaugeCtrlTrial5.TabIndex = 7
        '
        'AxBeauGaugeCtrlTrial6
        '
        Me.AxBeauGaugeCtrlTrial6.Enabled = True
        Me.AxBeauGaugeCtrlTrial6.Location = New System.Drawing.Point(300, 161)
        Me.AxBeauGaugeCtrlTrial6.Name = "AxBeauGaugeCtrlTrial6"
        Me.AxBeauGaugeCtrlTrial6.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial6.Size = New System.Drawing.Size(140, 65)
        Me.AxBeauGaugeCtrlTrial6.TabIndex = 6
        '
        'AxBeauGaugeCtrlTrial7
        '
        Me.AxBeauGaugeCtrlTrial7.Enabled = True
        Me.AxBeauGaugeCtrlTrial7.Location = New System.Drawing.Point(154, 161)
        Me.AxBeauGaugeCtrlTrial7.Name = "AxBeauGaugeCtrlTrial7"
        Me.AxBeauGaugeCtrlTrial7.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial7.Size = New System.Drawing.Size(140, 65)
        Me.AxBeauGaugeCtrlTrial7.TabIndex = 5
        '
        'AxBeauGaugeCtrlTrial8
        '
        Me.AxBeauGaugeCtrlTrial8.Enabled = True
        Me.AxBeauGaugeCtrlTrial8.Location = New System.Drawing.Point(8, 161)
        Me.AxBeauGaugeCtrlTrial8.Name = "AxBeauGaugeCtrlTrial8"
        Me.AxBeauGaugeCtrlTrial8.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial8.Size = New System.Drawing.Size(140, 65)
        Me.AxBeauGaugeCtrlTrial8.TabIndex = 4
        '
        'AxBeauGaugeCtrlTrial9
        '
        Me.AxBeauGaugeCtrlTrial9.Enabled = True
        Me.AxBeauGaugeCtrlTrial9.Location = New System.Drawing.Point(446, 239)
        Me.AxBeauGaugeCtrlTrial9.Name = "AxBeauGaugeCtrlTrial9"
        Me.AxBeauGaugeCtrlTrial9.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial9.Size = New System.Drawing.Size(140, 76)
        Me.AxBeauGaugeCtrlTrial9.TabIndex = 11
        '
        'AxBeauGaugeCtrlTrial10
        '
        Me.AxBeauGaugeCtrlTrial10.Enabled = True
        Me.AxBeauGaugeCtrlTrial10.Location = New System.Drawing.Point(300, 239)
        Me.AxBeauGaugeCtrlTrial10.Name = "AxBeauGaugeCtrlTrial10"
        Me.AxBeauGaugeCtrlTrial10.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial10.Size = New System.Drawing.Size(140, 76)
        Me.AxBeauGaugeCtrlTrial10.TabIndex = 10
        '
        'AxBeauGaugeCtrlTrial11
        '
        Me.AxBeauGaugeCtrlTrial11.Enabled = True
        Me.AxBeauGaugeCtrlTrial11.Location = New System.Drawing.Point(154, 239)
        Me.AxBeauGaugeCtrlTrial11.Name = "AxBeauGaugeCtrlTrial11"
        Me.AxBeauGaugeCtrlTrial11.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial11.Size = New System.Drawing.Size(140, 76)
        Me.AxBeauGaugeCtrlTrial11.TabIndex = 9
        '
        'AxBeauGaugeCtrlTrial12
        '
        Me.AxBeauGaugeCtrlTrial12.Enabled = True
        Me.AxBeauGaugeCtrlTrial12.Location = New System.Drawing.Point(8, 239)
        Me.AxBeauGaugeCtrlTrial12.Name = "AxBeauGaugeCtrlTrial12"
        Me.AxBeauGaugeCtrlTrial12.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial12.Size = New System.Drawing.Size(140, 76)
        Me.AxBeauGaugeCtrlTrial12.TabIndex = 8
        '
        'AxBeauGaugeCtrlTrial13
        '
        Me.AxBeauGaugeCtrlTrial13.Enabled = True
        Me.AxBeauGaugeCtrlTrial13.Location = New System.Drawing.Point(8, 327)
        Me.AxBeauGaugeCtrlTrial13.Name = "AxBeauGaugeCtrlTrial13"
        Me.AxBeauGaugeCtrlTrial13.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial13.Size = New System.Drawing.Size(290, 67)
        Me.AxBeauGaugeCtrlTrial13.TabIndex = 12
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 600
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 10
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 1
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 200
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 428)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial13)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial9)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial10)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial11)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial12)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial5)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial6)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial7)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial8)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial4)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial3)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial2)
        Me.Controls.Add(Me.AxBeauGaugeCtrlTrial1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "BeauGaugeExample062 - LED Digital Display"
        CType(Me.AxBeauGaugeCtrlTrial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AxBeauGaugeCtrlTrial1 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial2 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial3 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial4 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial5 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial6 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial7 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial8 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial9 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial10 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial11 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial12 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial13 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer

End Class
