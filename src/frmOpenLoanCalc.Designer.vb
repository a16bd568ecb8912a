<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenLoanCalc
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TbLoanAmortizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PFCDataSet = New jaltalin.PFCDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New RibbonStyle.RibbonMenuButton
        Me.btnOpen = New RibbonStyle.RibbonMenuButton
        Me.TbLoanAmortizationTableAdapter = New jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableAdapter
        Me.TableAdapterManager = New jaltalin.PFCDataSetTableAdapters.TableAdapterManager
        Me.btnDelete = New RibbonStyle.RibbonMenuButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.A1Panel2 = New Owf.Controls.A1Panel
        Me.pbAccType = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.A1Panel1 = New Owf.Controls.A1Panel
        Me.lstCalcs = New System.Windows.Forms.ListView
        Me.A1Panel3 = New Owf.Controls.A1Panel
        CType(Me.TbLoanAmortizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.A1Panel2.SuspendLayout()
        CType(Me.pbAccType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.A1Panel1.SuspendLayout()
        Me.A1Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbLoanAmortizationBindingSource
        '
        Me.TbLoanAmortizationBindingSource.DataMember = "tbLoanAmortization"
        Me.TbLoanAmortizationBindingSource.DataSource = Me.PFCDataSet
        '
        'PFCDataSet
        '
        Me.PFCDataSet.DataSetName = "PFCDataSet"
        Me.PFCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Saved Calculations"
        '
        'btnClose
        '
        Me.btnClose.Arrow = RibbonStyle.RibbonMenuButton.e_arrow.No
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnClose.ColorOn = System.Drawing.Color.Yellow
        Me.btnClose.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.ColorPress = System.Drawing.Color.Navy
        Me.btnClose.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnClose.FadingSpeed = 35
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.GroupPos = RibbonStyle.RibbonMenuButton.e_groupPos.None
        Me.btnClose.Image = Global.jaltalin.My.Resources.Resources._exit
        Me.btnClose.ImageLocation = RibbonStyle.RibbonMenuButton.e_imagelocation.BoxMiddleRight
        Me.btnClose.ImageOffset = 0
        Me.btnClose.IsPressed = False
        Me.btnClose.KeepPress = False
        Me.btnClose.Location = New System.Drawing.Point(205, 310)
        Me.btnClose.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnClose.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Radius = 6
        Me.btnClose.ShowBase = RibbonStyle.RibbonMenuButton.e_showbase.no
        Me.btnClose.Size = New System.Drawing.Size(87, 32)
        Me.btnClose.SplitButton = RibbonStyle.RibbonMenuButton.e_splitbutton.No
        Me.btnClose.SplitDistance = 0
        Me.btnClose.TabIndex = 75
        Me.btnClose.Text = "CANCEL"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Title = ""
        Me.ToolTip1.SetToolTip(Me.btnClose, "Cancel without doing anything.")
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnOpen
        '
        Me.btnOpen.Arrow = RibbonStyle.RibbonMenuButton.e_arrow.No
        Me.btnOpen.BackColor = System.Drawing.Color.Transparent
        Me.btnOpen.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOpen.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOpen.ColorOn = System.Drawing.Color.Yellow
        Me.btnOpen.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnOpen.ColorPress = System.Drawing.Color.Navy
        Me.btnOpen.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOpen.FadingSpeed = 35
        Me.btnOpen.FlatAppearance.BorderSize = 0
        Me.btnOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpen.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.GroupPos = RibbonStyle.RibbonMenuButton.e_groupPos.None
        Me.btnOpen.Image = Global.jaltalin.My.Resources.Resources.open
        Me.btnOpen.ImageLocation = RibbonStyle.RibbonMenuButton.e_imagelocation.BoxMiddleRight
        Me.btnOpen.ImageOffset = 0
        Me.btnOpen.IsPressed = False
        Me.btnOpen.KeepPress = False
        Me.btnOpen.Location = New System.Drawing.Point(205, 263)
        Me.btnOpen.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnOpen.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Radius = 6
        Me.btnOpen.ShowBase = RibbonStyle.RibbonMenuButton.e_showbase.no
        Me.btnOpen.Size = New System.Drawing.Size(87, 32)
        Me.btnOpen.SplitButton = RibbonStyle.RibbonMenuButton.e_splitbutton.No
        Me.btnOpen.SplitDistance = 0
        Me.btnOpen.TabIndex = 77
        Me.btnOpen.Text = "OPEN"
        Me.btnOpen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpen.Title = ""
        Me.ToolTip1.SetToolTip(Me.btnOpen, "Open current selected calculation.")
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'TbLoanAmortizationTableAdapter
        '
        Me.TbLoanAmortizationTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbAmortizationTableAdapter = Nothing
        Me.TableAdapterManager.tbAmortizationTableTableAdapter = Nothing
        Me.TableAdapterManager.tbLoanAmortizationTableAdapter = Me.TbLoanAmortizationTableAdapter
        Me.TableAdapterManager.tbLoanAmortizationTableTableAdapter = Nothing
        Me.TableAdapterManager.tbOnePaymentTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = jaltalin.PFCDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnDelete
        '
        Me.btnDelete.Arrow = RibbonStyle.RibbonMenuButton.e_arrow.No
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDelete.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnDelete.ColorOn = System.Drawing.Color.Yellow
        Me.btnDelete.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.ColorPress = System.Drawing.Color.Navy
        Me.btnDelete.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnDelete.FadingSpeed = 35
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.GroupPos = RibbonStyle.RibbonMenuButton.e_groupPos.None
        Me.btnDelete.Image = Global.jaltalin.My.Resources.Resources._77
        Me.btnDelete.ImageLocation = RibbonStyle.RibbonMenuButton.e_imagelocation.BoxMiddleRight
        Me.btnDelete.ImageOffset = 0
        Me.btnDelete.IsPressed = False
        Me.btnDelete.KeepPress = False
        Me.btnDelete.Location = New System.Drawing.Point(205, 215)
        Me.btnDelete.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnDelete.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Radius = 6
        Me.btnDelete.ShowBase = RibbonStyle.RibbonMenuButton.e_showbase.no
        Me.btnDelete.Size = New System.Drawing.Size(87, 32)
        Me.btnDelete.SplitButton = RibbonStyle.RibbonMenuButton.e_splitbutton.No
        Me.btnDelete.SplitDistance = 0
        Me.btnDelete.TabIndex = 78
        Me.btnDelete.Text = "DELETE"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Title = ""
        Me.ToolTip1.SetToolTip(Me.btnDelete, "Delete current selected calculation.")
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'A1Panel2
        '
        Me.A1Panel2.BackColor = System.Drawing.Color.Transparent
        Me.A1Panel2.BorderColor = System.Drawing.Color.Gray
        Me.A1Panel2.Controls.Add(Me.pbAccType)
        Me.A1Panel2.Controls.Add(Me.Label5)
        Me.A1Panel2.GradientEndColor = System.Drawing.Color.SteelBlue
        Me.A1Panel2.GradientStartColor = System.Drawing.Color.WhiteSmoke
        Me.A1Panel2.Image = Nothing
        Me.A1Panel2.ImageLocation = New System.Drawing.Point(4, 4)
        Me.A1Panel2.Location = New System.Drawing.Point(8, 8)
        Me.A1Panel2.Name = "A1Panel2"
        Me.A1Panel2.RoundCornerRadius = 30
        Me.A1Panel2.ShadowOffSet = 10
        Me.A1Panel2.Size = New System.Drawing.Size(315, 45)
        Me.A1Panel2.TabIndex = 107
        '
        'pbAccType
        '
        Me.pbAccType.BackColor = System.Drawing.Color.Transparent
        Me.pbAccType.Image = Global.jaltalin.My.Resources.Resources.calc
        Me.pbAccType.Location = New System.Drawing.Point(7, 1)
        Me.pbAccType.Name = "pbAccType"
        Me.pbAccType.Size = New System.Drawing.Size(39, 37)
        Me.pbAccType.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAccType.TabIndex = 70
        Me.pbAccType.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Corbel", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(27, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(267, 36)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "OPEN LOAN CALCULATION"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A1Panel1
        '
        Me.A1Panel1.BackColor = System.Drawing.Color.Transparent
        Me.A1Panel1.BorderColor = System.Drawing.Color.Gray
        Me.A1Panel1.Controls.Add(Me.lstCalcs)
        Me.A1Panel1.Controls.Add(Me.Label1)
        Me.A1Panel1.Controls.Add(Me.btnDelete)
        Me.A1Panel1.Controls.Add(Me.btnOpen)
        Me.A1Panel1.Controls.Add(Me.btnClose)
        Me.A1Panel1.GradientEndColor = System.Drawing.Color.SteelBlue
        Me.A1Panel1.GradientStartColor = System.Drawing.Color.WhiteSmoke
        Me.A1Panel1.Image = Nothing
        Me.A1Panel1.ImageLocation = New System.Drawing.Point(4, 4)
        Me.A1Panel1.Location = New System.Drawing.Point(8, 52)
        Me.A1Panel1.Name = "A1Panel1"
        Me.A1Panel1.RoundCornerRadius = 30
        Me.A1Panel1.ShadowOffSet = 10
        Me.A1Panel1.Size = New System.Drawing.Size(313, 359)
        Me.A1Panel1.TabIndex = 108
        '
        'lstCalcs
        '
        Me.lstCalcs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lstCalcs.Font = New System.Drawing.Font("Corbel", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCalcs.ForeColor = System.Drawing.Color.Navy
        Me.lstCalcs.FullRowSelect = True
        Me.lstCalcs.Location = New System.Drawing.Point(7, 25)
        Me.lstCalcs.MultiSelect = False
        Me.lstCalcs.Name = "lstCalcs"
        Me.lstCalcs.Size = New System.Drawing.Size(192, 317)
        Me.lstCalcs.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstCalcs.TabIndex = 79
        Me.lstCalcs.UseCompatibleStateImageBehavior = False
        Me.lstCalcs.View = System.Windows.Forms.View.Details
        '
        'A1Panel3
        '
        Me.A1Panel3.BackColor = System.Drawing.Color.Transparent
        Me.A1Panel3.BorderColor = System.Drawing.Color.Gray
        Me.A1Panel3.Controls.Add(Me.A1Panel1)
        Me.A1Panel3.Controls.Add(Me.A1Panel2)
        Me.A1Panel3.GradientEndColor = System.Drawing.Color.SteelBlue
        Me.A1Panel3.GradientStartColor = System.Drawing.Color.WhiteSmoke
        Me.A1Panel3.Image = Nothing
        Me.A1Panel3.ImageLocation = New System.Drawing.Point(4, 4)
        Me.A1Panel3.Location = New System.Drawing.Point(4, 6)
        Me.A1Panel3.Name = "A1Panel3"
        Me.A1Panel3.RoundCornerRadius = 30
        Me.A1Panel3.ShadowOffSet = 10
        Me.A1Panel3.Size = New System.Drawing.Size(330, 424)
        Me.A1Panel3.TabIndex = 109
        '
        'frmOpenLoanCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.ClientSize = New System.Drawing.Size(330, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.A1Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmOpenLoanCalc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TbLoanAmortizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.A1Panel2.ResumeLayout(False)
        CType(Me.pbAccType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.A1Panel1.ResumeLayout(False)
        Me.A1Panel1.PerformLayout()
        Me.A1Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As RibbonStyle.RibbonMenuButton
    Friend WithEvents btnOpen As RibbonStyle.RibbonMenuButton
    Friend WithEvents PFCDataSet As jaltalin.PFCDataSet
    Friend WithEvents TbLoanAmortizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbLoanAmortizationTableAdapter As jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableAdapter
    Friend WithEvents TableAdapterManager As jaltalin.PFCDataSetTableAdapters.TableAdapterManager
    Friend WithEvents btnDelete As RibbonStyle.RibbonMenuButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents A1Panel2 As Owf.Controls.A1Panel
    Friend WithEvents pbAccType As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents A1Panel1 As Owf.Controls.A1Panel
    Friend WithEvents A1Panel3 As Owf.Controls.A1Panel
    Friend WithEvents lstCalcs As System.Windows.Forms.ListView
End Class
