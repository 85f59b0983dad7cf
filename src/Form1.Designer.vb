<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ScrollContainer = New System.Windows.Forms.Panel()
        Me.DisplayControl = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbBitmapSize = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbDisplayerSize = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnGreater = New System.Windows.Forms.Button()
        Me.trkZoom = New System.Windows.Forms.TrackBar()
        Me.btnSmaller = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSaveImage = New System.Windows.Forms.Button()
        Me.btnPaint = New System.Windows.Forms.Button()
        Me.lblZoom = New System.Windows.Forms.Label()
        Me.lbZoom = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tblEdit = New System.Windows.Forms.TableLayoutPanel()
        Me.cbPencil = New System.Windows.Forms.CheckBox()
        Me.cbRubber = New System.Windows.Forms.CheckBox()
        Me.tipBtnPaint = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipBtnSave = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipCbPencil = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipCbRubber = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.itemColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.itemWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.PxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PxToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PxToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PxToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PxToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElementHost1 = New System.Windows.Forms.Integration.ElementHost()
        Me.Ink1 = New QuaroFen.Ink()
        Me.ScrollContainer.SuspendLayout()
        CType(Me.DisplayControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tblEdit.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScrollContainer
        '
        Me.ScrollContainer.AutoScroll = True
        Me.ScrollContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollContainer.Controls.Add(Me.ElementHost1)
        Me.ScrollContainer.Controls.Add(Me.DisplayControl)
        Me.ScrollContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScrollContainer.Location = New System.Drawing.Point(235, 0)
        Me.ScrollContainer.Name = "ScrollContainer"
        Me.ScrollContainer.Size = New System.Drawing.Size(679, 591)
        Me.ScrollContainer.TabIndex = 3
        '
        'DisplayControl
        '
        Me.DisplayControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.DisplayControl.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DisplayControl.Location = New System.Drawing.Point(0, 0)
        Me.DisplayControl.Name = "DisplayControl"
        Me.DisplayControl.Size = New System.Drawing.Size(76, 56)
        Me.DisplayControl.TabIndex = 0
        Me.DisplayControl.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 26)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Zoom in %"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbBitmapSize
        '
        Me.lbBitmapSize.AutoSize = True
        Me.lbBitmapSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbBitmapSize.Location = New System.Drawing.Point(121, 138)
        Me.lbBitmapSize.Name = "lbBitmapSize"
        Me.lbBitmapSize.Size = New System.Drawing.Size(110, 28)
        Me.lbBitmapSize.TabIndex = 10
        Me.lbBitmapSize.Text = "Label4"
        Me.lbBitmapSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 28)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Orig. Auflösung"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbDisplayerSize
        '
        Me.lbDisplayerSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbDisplayerSize.Location = New System.Drawing.Point(121, 167)
        Me.lbDisplayerSize.Name = "lbDisplayerSize"
        Me.lbDisplayerSize.Size = New System.Drawing.Size(110, 26)
        Me.lbDisplayerSize.TabIndex = 2
        Me.lbDisplayerSize.Text = "Label1"
        Me.lbDisplayerSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 26)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Neue Auflösung"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGreater
        '
        Me.btnGreater.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGreater.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGreater.Location = New System.Drawing.Point(198, 41)
        Me.btnGreater.Name = "btnGreater"
        Me.btnGreater.Size = New System.Drawing.Size(33, 30)
        Me.btnGreater.TabIndex = 13
        Me.btnGreater.Text = "+"
        Me.btnGreater.UseVisualStyleBackColor = True
        '
        'trkZoom
        '
        Me.trkZoom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.trkZoom, 2)
        Me.trkZoom.LargeChange = 1
        Me.trkZoom.Location = New System.Drawing.Point(1, 75)
        Me.trkZoom.Margin = New System.Windows.Forms.Padding(0)
        Me.trkZoom.Maximum = 200
        Me.trkZoom.Minimum = 5
        Me.trkZoom.Name = "trkZoom"
        Me.trkZoom.Size = New System.Drawing.Size(233, 35)
        Me.trkZoom.TabIndex = 7
        Me.trkZoom.TickFrequency = 10
        Me.trkZoom.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.trkZoom.Value = 5
        '
        'btnSmaller
        '
        Me.btnSmaller.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSmaller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmaller.Location = New System.Drawing.Point(4, 41)
        Me.btnSmaller.Name = "btnSmaller"
        Me.btnSmaller.Size = New System.Drawing.Size(32, 30)
        Me.btnSmaller.TabIndex = 12
        Me.btnSmaller.Text = "-"
        Me.btnSmaller.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnSmaller, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.trkZoom, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSaveImage, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPaint, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lbDisplayerSize, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lbBitmapSize, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblZoom, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lbZoom, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tblEdit, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnGreater, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(235, 591)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'btnSaveImage
        '
        Me.btnSaveImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveImage.Image = CType(resources.GetObject("btnSaveImage.Image"), System.Drawing.Image)
        Me.btnSaveImage.Location = New System.Drawing.Point(121, 539)
        Me.btnSaveImage.Name = "btnSaveImage"
        Me.btnSaveImage.Size = New System.Drawing.Size(110, 48)
        Me.btnSaveImage.TabIndex = 11
        Me.btnSaveImage.UseVisualStyleBackColor = True
        '
        'btnPaint
        '
        Me.btnPaint.Image = CType(resources.GetObject("btnPaint.Image"), System.Drawing.Image)
        Me.btnPaint.Location = New System.Drawing.Point(4, 484)
        Me.btnPaint.Name = "btnPaint"
        Me.btnPaint.Size = New System.Drawing.Size(110, 48)
        Me.btnPaint.TabIndex = 14
        Me.btnPaint.Tag = ""
        Me.btnPaint.UseVisualStyleBackColor = True
        '
        'lblZoom
        '
        Me.lblZoom.AutoSize = True
        Me.lblZoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblZoom.Location = New System.Drawing.Point(121, 111)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(110, 26)
        Me.lblZoom.TabIndex = 18
        Me.lblZoom.Text = "100"
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbZoom
        '
        Me.lbZoom.AutoSize = True
        Me.lbZoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbZoom.Location = New System.Drawing.Point(121, 1)
        Me.lbZoom.Name = "lbZoom"
        Me.lbZoom.Size = New System.Drawing.Size(110, 36)
        Me.lbZoom.TabIndex = 19
        Me.lbZoom.Text = "Label2"
        Me.lbZoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 36)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Zoomfaktor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tblEdit
        '
        Me.tblEdit.ColumnCount = 2
        Me.tblEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEdit.Controls.Add(Me.cbPencil, 0, 0)
        Me.tblEdit.Controls.Add(Me.cbRubber, 1, 0)
        Me.tblEdit.Location = New System.Drawing.Point(121, 484)
        Me.tblEdit.Name = "tblEdit"
        Me.tblEdit.RowCount = 1
        Me.tblEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.tblEdit.Size = New System.Drawing.Size(110, 48)
        Me.tblEdit.TabIndex = 22
        Me.tblEdit.Visible = False
        '
        'cbPencil
        '
        Me.cbPencil.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbPencil.AutoSize = True
        Me.cbPencil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbPencil.Image = My.Resources.Resources.pencil
        Me.cbPencil.Location = New System.Drawing.Point(3, 3)
        Me.cbPencil.Name = "cbPencil"
        Me.cbPencil.Size = New System.Drawing.Size(49, 42)
        Me.cbPencil.TabIndex = 21
        Me.cbPencil.UseVisualStyleBackColor = True
        '
        'cbRubber
        '
        Me.cbRubber.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbRubber.AutoSize = True
        Me.cbRubber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbRubber.Image = My.Resources.Resources.Rubber
        Me.cbRubber.Location = New System.Drawing.Point(58, 3)
        Me.cbRubber.Name = "cbRubber"
        Me.cbRubber.Size = New System.Drawing.Size(49, 42)
        Me.cbRubber.TabIndex = 22
        Me.cbRubber.UseVisualStyleBackColor = True
        '
        'tipBtnPaint
        '
        Me.tipBtnPaint.IsBalloon = True
        '
        'tipBtnSave
        '
        Me.tipBtnSave.IsBalloon = True
        '
        'tipCbPencil
        '
        Me.tipCbPencil.IsBalloon = True
        '
        'tipCbRubber
        '
        Me.tipCbRubber.IsBalloon = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itemColor, Me.itemWidth})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 70)
        '
        'itemColor
        '
        Me.itemColor.Name = "itemColor"
        Me.itemColor.Size = New System.Drawing.Size(197, 22)
        Me.itemColor.Text = "Wähle eine Farbe aus ..."
        '
        'ColorDialog1
        '
        Me.ColorDialog1.FullOpen = True
        '
        'itemWidth
        '
        Me.itemWidth.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PxToolStripMenuItem, Me.PxToolStripMenuItem1, Me.PxToolStripMenuItem2, Me.PxToolStripMenuItem3, Me.PxToolStripMenuItem4})
        Me.itemWidth.Name = "itemWidth"
        Me.itemWidth.Size = New System.Drawing.Size(197, 22)
        Me.itemWidth.Text = "Pinselstärke"
        '
        'PxToolStripMenuItem
        '
        Me.PxToolStripMenuItem.Name = "PxToolStripMenuItem"
        Me.PxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PxToolStripMenuItem.Text = "1px"
        '
        'PxToolStripMenuItem1
        '
        Me.PxToolStripMenuItem1.Name = "PxToolStripMenuItem1"
        Me.PxToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.PxToolStripMenuItem1.Text = "2px"
        '
        'PxToolStripMenuItem2
        '
        Me.PxToolStripMenuItem2.Name = "PxToolStripMenuItem2"
        Me.PxToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.PxToolStripMenuItem2.Text = "3px"
        '
        'PxToolStripMenuItem3
        '
        Me.PxToolStripMenuItem3.Name = "PxToolStripMenuItem3"
        Me.PxToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.PxToolStripMenuItem3.Text = "4px"
        '
        'PxToolStripMenuItem4
        '
        Me.PxToolStripMenuItem4.Name = "PxToolStripMenuItem4"
        Me.PxToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.PxToolStripMenuItem4.Text = "5px"
        '
        'ElementHost1
        '
        Me.ElementHost1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElementHost1.Location = New System.Drawing.Point(35, 30)
        Me.ElementHost1.Name = "ElementHost1"
        Me.ElementHost1.Size = New System.Drawing.Size(114, 89)
        Me.ElementHost1.TabIndex = 1
        Me.ElementHost1.Text = "ElementHost1"
        Me.ElementHost1.Child = Me.Ink1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 591)
        Me.Controls.Add(Me.ScrollContainer)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PN ImageResizer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ScrollContainer.ResumeLayout(False)
        CType(Me.DisplayControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkZoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tblEdit.ResumeLayout(False)
        Me.tblEdit.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ScrollContainer As System.Windows.Forms.Panel
    Friend WithEvents DisplayControl As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ElementHost1 As System.Windows.Forms.Integration.ElementHost
    Friend Ink1 As Ink
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbBitmapSize As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbDisplayerSize As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGreater As System.Windows.Forms.Button
    Friend WithEvents trkZoom As System.Windows.Forms.TrackBar
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSmaller As System.Windows.Forms.Button
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    Friend WithEvents btnSaveImage As System.Windows.Forms.Button
    Friend WithEvents btnPaint As System.Windows.Forms.Button
    Friend WithEvents tipBtnPaint As ToolTip
    Friend WithEvents tipBtnSave As ToolTip
    Friend WithEvents lbZoom As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cbPencil As CheckBox
    Friend WithEvents tblEdit As TableLayoutPanel
    Friend WithEvents cbRubber As CheckBox
    Friend WithEvents tipCbPencil As ToolTip
    Friend WithEvents tipCbRubber As ToolTip
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents itemColor As ToolStripMenuItem
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents itemWidth As ToolStripMenuItem
    Friend WithEvents PxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PxToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PxToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents PxToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents PxToolStripMenuItem4 As ToolStripMenuItem

End Class
