<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsset
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtDescription = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.cboLocation = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.cboRoom = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtManufacturer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtModelNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtSerialNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.txtPurchasedFrom = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.dtPurchased = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtCost = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.txtReplacementCost = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.dtAppraised = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.dtInventoried = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.txtNotes = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.picPhoto = New System.Windows.Forms.PictureBox()
        Me.txtPhoto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelFiles = New DevComponents.DotNetBar.PanelEx()
        Me.dgFiles = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.txtFileDescription = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdAddFile = New DevComponents.DotNetBar.ButtonX()
        Me.cmdOpenFile = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDeleteFile = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSave = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPrint = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.PanelFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(100, 22)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Description:"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(118, 15)
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(260, 22)
        Me.txtDescription.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.Location = New System.Drawing.Point(12, 43)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(100, 22)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Location:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cboLocation
        '
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.Location = New System.Drawing.Point(118, 43)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(260, 22)
        Me.cboLocation.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.Location = New System.Drawing.Point(12, 71)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(100, 22)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Room:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cboRoom
        '
        Me.cboRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRoom.Location = New System.Drawing.Point(118, 71)
        Me.cboRoom.Name = "cboRoom"
        Me.cboRoom.Size = New System.Drawing.Size(260, 22)
        Me.cboRoom.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.Location = New System.Drawing.Point(12, 99)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(100, 22)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "Manufacturer:"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(118, 99)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.Size = New System.Drawing.Size(260, 22)
        Me.txtManufacturer.TabIndex = 7
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(12, 127)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(100, 22)
        Me.LabelX5.TabIndex = 8
        Me.LabelX5.Text = "Model#:"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtModelNo
        '
        Me.txtModelNo.Location = New System.Drawing.Point(118, 127)
        Me.txtModelNo.Name = "txtModelNo"
        Me.txtModelNo.Size = New System.Drawing.Size(260, 22)
        Me.txtModelNo.TabIndex = 9
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.Location = New System.Drawing.Point(12, 155)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(100, 22)
        Me.LabelX6.TabIndex = 10
        Me.LabelX6.Text = "Serial#:"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSerialNo
        '
        Me.txtSerialNo.Location = New System.Drawing.Point(118, 155)
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(260, 22)
        Me.txtSerialNo.TabIndex = 11
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.Location = New System.Drawing.Point(12, 183)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(100, 22)
        Me.LabelX7.TabIndex = 12
        Me.LabelX7.Text = "Purchased From:"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtPurchasedFrom
        '
        Me.txtPurchasedFrom.Location = New System.Drawing.Point(118, 183)
        Me.txtPurchasedFrom.Name = "txtPurchasedFrom"
        Me.txtPurchasedFrom.Size = New System.Drawing.Size(260, 22)
        Me.txtPurchasedFrom.TabIndex = 13
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.Location = New System.Drawing.Point(12, 211)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(100, 22)
        Me.LabelX8.TabIndex = 14
        Me.LabelX8.Text = "Purchase Date:"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtPurchased
        '
        Me.dtPurchased.Location = New System.Drawing.Point(118, 211)
        Me.dtPurchased.Name = "dtPurchased"
        Me.dtPurchased.Size = New System.Drawing.Size(150, 22)
        Me.dtPurchased.TabIndex = 15
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.Location = New System.Drawing.Point(12, 239)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(100, 22)
        Me.LabelX9.TabIndex = 16
        Me.LabelX9.Text = "Cost:"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(118, 239)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(260, 22)
        Me.txtCost.TabIndex = 17
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.Location = New System.Drawing.Point(12, 267)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(100, 22)
        Me.LabelX10.TabIndex = 18
        Me.LabelX10.Text = "Replacement Cost:"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtReplacementCost
        '
        Me.txtReplacementCost.Location = New System.Drawing.Point(118, 267)
        Me.txtReplacementCost.Name = "txtReplacementCost"
        Me.txtReplacementCost.Size = New System.Drawing.Size(260, 22)
        Me.txtReplacementCost.TabIndex = 19
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.Location = New System.Drawing.Point(12, 295)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(100, 22)
        Me.LabelX11.TabIndex = 20
        Me.LabelX11.Text = "Appraised:"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtAppraised
        '
        Me.dtAppraised.Location = New System.Drawing.Point(118, 295)
        Me.dtAppraised.Name = "dtAppraised"
        Me.dtAppraised.Size = New System.Drawing.Size(150, 22)
        Me.dtAppraised.TabIndex = 21
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.Location = New System.Drawing.Point(12, 323)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(100, 22)
        Me.LabelX12.TabIndex = 22
        Me.LabelX12.Text = "Inventoried:"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtInventoried
        '
        Me.dtInventoried.Location = New System.Drawing.Point(118, 323)
        Me.dtInventoried.Name = "dtInventoried"
        Me.dtInventoried.Size = New System.Drawing.Size(150, 22)
        Me.dtInventoried.TabIndex = 23
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.Location = New System.Drawing.Point(12, 351)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(100, 22)
        Me.LabelX13.TabIndex = 24
        Me.LabelX13.Text = "Notes:"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(118, 351)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(260, 70)
        Me.txtNotes.TabIndex = 25
        '
        'picPhoto
        '
        Me.picPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPhoto.Location = New System.Drawing.Point(400, 15)
        Me.picPhoto.Name = "picPhoto"
        Me.picPhoto.Size = New System.Drawing.Size(340, 250)
        Me.picPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPhoto.TabIndex = 26
        '
        'txtPhoto
        '
        Me.txtPhoto.ButtonCustom.Visible = True
        Me.txtPhoto.Location = New System.Drawing.Point(400, 271)
        Me.txtPhoto.Name = "txtPhoto"
        Me.txtPhoto.ReadOnly = True
        Me.txtPhoto.Size = New System.Drawing.Size(340, 22)
        Me.txtPhoto.TabIndex = 27
        Me.txtPhoto.WatermarkText = "Photo file"
        '
        'PanelFiles
        '
        Me.PanelFiles.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelFiles.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelFiles.Controls.Add(Me.cmdAddFile)
        Me.PanelFiles.Controls.Add(Me.cmdDeleteFile)
        Me.PanelFiles.Controls.Add(Me.cmdOpenFile)
        Me.PanelFiles.Controls.Add(Me.dgFiles)
        Me.PanelFiles.Controls.Add(Me.txtFileDescription)
        Me.PanelFiles.Location = New System.Drawing.Point(12, 430)
        Me.PanelFiles.Name = "PanelFiles"
        Me.PanelFiles.Size = New System.Drawing.Size(728, 170)
        Me.PanelFiles.Style.Alignment = System.Drawing.StringAlignment.Near
        Me.PanelFiles.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelFiles.TabIndex = 28
        Me.PanelFiles.Text = "Related Files"
        '
        'dgFiles
        '
        Me.dgFiles.AllowUserToAddRows = False
        Me.dgFiles.AllowUserToDeleteRows = False
        Me.dgFiles.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgFiles.Location = New System.Drawing.Point(6, 22)
        Me.dgFiles.Name = "dgFiles"
        Me.dgFiles.ReadOnly = True
        Me.dgFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFiles.Size = New System.Drawing.Size(600, 140)
        Me.dgFiles.TabIndex = 29
        '
        'txtFileDescription
        '
        Me.txtFileDescription.Location = New System.Drawing.Point(612, 22)
        Me.txtFileDescription.Name = "txtFileDescription"
        Me.txtFileDescription.Size = New System.Drawing.Size(110, 22)
        Me.txtFileDescription.TabIndex = 30
        Me.txtFileDescription.WatermarkText = "Description"
        '
        'cmdAddFile
        '
        Me.cmdAddFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddFile.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdAddFile.Location = New System.Drawing.Point(612, 50)
        Me.cmdAddFile.Name = "cmdAddFile"
        Me.cmdAddFile.Size = New System.Drawing.Size(110, 30)
        Me.cmdAddFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdAddFile.Symbol = ChrW(&HF067)
        Me.cmdAddFile.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddFile.TabIndex = 31
        Me.cmdAddFile.Text = "Add"
        '
        'cmdOpenFile
        '
        Me.cmdOpenFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdOpenFile.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdOpenFile.Location = New System.Drawing.Point(612, 86)
        Me.cmdOpenFile.Name = "cmdOpenFile"
        Me.cmdOpenFile.Size = New System.Drawing.Size(110, 30)
        Me.cmdOpenFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdOpenFile.Symbol = ChrW(&HF07C)
        Me.cmdOpenFile.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdOpenFile.TabIndex = 32
        Me.cmdOpenFile.Text = "Open"
        '
        'cmdDeleteFile
        '
        Me.cmdDeleteFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteFile.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdDeleteFile.Location = New System.Drawing.Point(612, 122)
        Me.cmdDeleteFile.Name = "cmdDeleteFile"
        Me.cmdDeleteFile.Size = New System.Drawing.Size(110, 30)
        Me.cmdDeleteFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDeleteFile.Symbol = ChrW(&HF00D)
        Me.cmdDeleteFile.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeleteFile.TabIndex = 33
        Me.cmdDeleteFile.Text = "Delete"
        '
        'cmdSave
        '
        Me.cmdSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSave.Location = New System.Drawing.Point(500, 610)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(76, 30)
        Me.cmdSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSave.Symbol = ChrW(&HF0C7)
        Me.cmdSave.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSave.TabIndex = 34
        Me.cmdSave.Text = "Save"
        '
        'cmdPrint
        '
        Me.cmdPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdPrint.Location = New System.Drawing.Point(582, 610)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(76, 30)
        Me.cmdPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPrint.Symbol = ChrW(&HF02F)
        Me.cmdPrint.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdPrint.TabIndex = 35
        Me.cmdPrint.Text = "Print"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdClose.Location = New System.Drawing.Point(664, 610)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(76, 30)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 36
        Me.cmdClose.Text = "Close"
        '
        'frmAsset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 652)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.PanelFiles)
        Me.Controls.Add(Me.txtPhoto)
        Me.Controls.Add(Me.picPhoto)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.LabelX13)
        Me.Controls.Add(Me.dtInventoried)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.dtAppraised)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.txtReplacementCost)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.txtCost)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.dtPurchased)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.txtPurchasedFrom)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.txtSerialNo)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.txtModelNo)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.txtManufacturer)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.cboRoom)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.cboLocation)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAsset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Asset"
        Me.TitleText = "<b>Asset</b>"
        Me.PanelFiles.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtDescription As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cboLocation As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cboRoom As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtManufacturer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtModelNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtSerialNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPurchasedFrom As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtPurchased As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtCost As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtReplacementCost As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtAppraised As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtInventoried As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtNotes As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents picPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents txtPhoto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelFiles As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dgFiles As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents txtFileDescription As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmdAddFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdOpenFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdDeleteFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
End Class
