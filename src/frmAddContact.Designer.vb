<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddContact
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
        Me.components = New System.ComponentModel.Container()
        Dim CBlendItems1 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems()
        Dim DesignerRectTracker5 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddContact))
        Dim CBlendItems2 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems()
        Dim DesignerRectTracker6 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker()
        Dim DesignerRectTracker1 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker()
        Dim CBlendItems3 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems()
        Dim DesignerRectTracker2 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.txtPhoneNumber = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbtnSave = New CButtonLib.CButton()
        Me.cbtnCancel = New CButtonLib.CButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(17, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Last Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(18, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "First Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label3.Location = New System.Drawing.Point(17, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Phone No  :"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(102, 7)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(156, 20)
        Me.txtLastName.TabIndex = 3
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(102, 38)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(156, 20)
        Me.txtFirstName.TabIndex = 4
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.Location = New System.Drawing.Point(102, 91)
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtPhoneNumber.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label4.Location = New System.Drawing.Point(112, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Format : 212-555-5678"
        '
        'cbtnSave
        '
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnSave.CenterPtTracker = DesignerRectTracker5
        CBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        CBlendItems1.iPoint = New Single() {0!, 0.5!, 1.0!}
        Me.cbtnSave.ColorFillBlend = CBlendItems1
        Me.cbtnSave.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnSave.Corners.All = CType(6, Short)
        Me.cbtnSave.Corners.LowerLeft = CType(6, Short)
        Me.cbtnSave.Corners.LowerRight = CType(6, Short)
        Me.cbtnSave.Corners.UpperLeft = CType(6, Short)
        Me.cbtnSave.Corners.UpperRight = CType(6, Short)
        Me.cbtnSave.FillType = CButtonLib.CButton.eFillType.GradientFill
        Me.cbtnSave.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnSave.FocalPoints.CenterPtX = 0.439024401!
        Me.cbtnSave.FocalPoints.CenterPtY = 0.1153846!
        Me.cbtnSave.FocalPoints.FocusPtX = 0!
        Me.cbtnSave.FocalPoints.FocusPtY = 0!
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnSave.FocusPtTracker = DesignerRectTracker6
        Me.cbtnSave.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cbtnSave.ForeColor = System.Drawing.Color.White
        Me.cbtnSave.Image = Nothing
        Me.cbtnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnSave.ImageIndex = 0
        Me.cbtnSave.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnSave.Location = New System.Drawing.Point(297, 12)
        Me.cbtnSave.Name = "cbtnSave"
        Me.cbtnSave.Shape = CButtonLib.CButton.eShape.Rounded
        Me.cbtnSave.SideImage = Nothing
        Me.cbtnSave.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnSave.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnSave.Size = New System.Drawing.Size(82, 52)
        Me.cbtnSave.TabIndex = 7
        Me.cbtnSave.Text = "Save Contact"
        Me.cbtnSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnSave.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnSave.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnSave.UseMnemonic = True
        '
        'cbtnCancel
        '
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnCancel.CenterPtTracker = DesignerRectTracker1
        CBlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        CBlendItems2.iPoint = New Single() {0!, 0.5!, 1.0!}
        Me.cbtnCancel.ColorFillBlend = CBlendItems2
        Me.cbtnCancel.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnCancel.Corners.All = CType(6, Short)
        Me.cbtnCancel.Corners.LowerLeft = CType(6, Short)
        Me.cbtnCancel.Corners.LowerRight = CType(6, Short)
        Me.cbtnCancel.Corners.UpperLeft = CType(6, Short)
        Me.cbtnCancel.Corners.UpperRight = CType(6, Short)
        Me.cbtnCancel.FillType = CButtonLib.CButton.eFillType.GradientFill
        Me.cbtnCancel.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnCancel.FocalPoints.CenterPtX = 0.5!
        Me.cbtnCancel.FocalPoints.CenterPtY = 0.5!
        Me.cbtnCancel.FocalPoints.FocusPtX = 0!
        Me.cbtnCancel.FocalPoints.FocusPtY = 0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnCancel.FocusPtTracker = DesignerRectTracker2
        Me.cbtnCancel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cbtnCancel.ForeColor = System.Drawing.Color.White
        Me.cbtnCancel.Image = Nothing
        Me.cbtnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnCancel.ImageIndex = 0
        Me.cbtnCancel.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnCancel.Location = New System.Drawing.Point(297, 82)
        Me.cbtnCancel.Name = "cbtnCancel"
        Me.cbtnCancel.Shape = CButtonLib.CButton.eShape.Rounded
        Me.cbtnCancel.SideImage = Nothing
        Me.cbtnCancel.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnCancel.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnCancel.Size = New System.Drawing.Size(81, 29)
        Me.cbtnCancel.TabIndex = 8
        Me.cbtnCancel.Text = "Cancel"
        Me.cbtnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnCancel.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnCancel.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnCancel.UseMnemonic = True
        '
        'frmAddContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(395, 132)
        Me.Controls.Add(Me.cbtnCancel)
        Me.Controls.Add(Me.cbtnSave)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPhoneNumber)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddContact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Contact"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbtnSave As CButtonLib.CButton
    Friend WithEvents cbtnCancel As CButtonLib.CButton
End Class
