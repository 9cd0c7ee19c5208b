Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

       Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
           If Disposing Then
               If Not components Is Nothing Then
                   components.Dispose()
               End If
           End If
           MyBase.Dispose(Disposing)
       End Sub

       Private components As System.ComponentModel.IContainer
       Public ToolTip1 As System.Windows.Forms.ToolTip
       Public MainMenu1 As System.Windows.Forms.MainMenu

       Public WithEvents lblErros As System.Windows.Forms.Label

       Public WithEvents lblNErros As System.Windows.Forms.Label

       Public WithEvents Frame1 As System.Windows.Forms.GroupBox

       Public WithEvents Timer1 As System.Windows.Forms.Timer

       Public WithEvents _Command1_31 As System.Windows.Forms.Button
       Public WithEvents _Command1_30 As System.Windows.Forms.Button
       Public WithEvents _Command1_29 As System.Windows.Forms.Button
       Public WithEvents _Command1_28 As System.Windows.Forms.Button
       Public WithEvents _Command1_27 As System.Windows.Forms.Button
       Public WithEvents _Command1_26 As System.Windows.Forms.Button
       Public WithEvents _Command1_25 As System.Windows.Forms.Button
       Public WithEvents _Command1_24 As System.Windows.Forms.Button
       Public WithEvents _Command1_23 As System.Windows.Forms.Button
       Public WithEvents _Command1_22 As System.Windows.Forms.Button
       Public WithEvents _Command1_21 As System.Windows.Forms.Button
       Public WithEvents _Command1_20 As System.Windows.Forms.Button
       Public WithEvents _Command1_19 As System.Windows.Forms.Button
       Public WithEvents _Command1_18 As System.Windows.Forms.Button
       Public WithEvents _Command1_17 As System.Windows.Forms.Button
       Public WithEvents _Command1_16 As System.Windows.Forms.Button
       Public WithEvents _Command1_15 As System.Windows.Forms.Button
       Public WithEvents _Command1_14 As System.Windows.Forms.Button
       Public WithEvents _Command1_13 As System.Windows.Forms.Button
       Public WithEvents _Command1_12 As System.Windows.Forms.Button
       Public WithEvents _Command1_11 As System.Windows.Forms.Button
       Public WithEvents _Command1_10 As System.Windows.Forms.Button
       Public WithEvents _Command1_9 As System.Windows.Forms.Button
       Public WithEvents _Command1_8 As System.Windows.Forms.Button
       Public WithEvents _Command1_7 As System.Windows.Forms.Button
       Public WithEvents _Command1_6 As System.Windows.Forms.Button
       Public WithEvents _Command1_5 As System.Windows.Forms.Button
       Public WithEvents _Command1_4 As System.Windows.Forms.Button
       Public WithEvents _Command1_3 As System.Windows.Forms.Button
       Public WithEvents _Command1_2 As System.Windows.Forms.Button
       Public WithEvents _Command1_1 As System.Windows.Forms.Button
       Public WithEvents _Command1_0 As System.Windows.Forms.Button

       Public WithEvents TxtCartao As System.Windows.Forms.TextBox

       Public WithEvents TxtMensagem As System.Windows.Forms.TextBox

       Public WithEvents Label3 As System.Windows.Forms.Label
       Public WithEvents Label2 As System.Windows.Forms.Label
       Public WithEvents Frame2 As System.Windows.Forms.GroupBox
       Public WithEvents Label1 As System.Windows.Forms.Label
       Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
       Public WithEvents Sai As System.Windows.Forms.MenuItem
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
       Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
       Me.components = New System.ComponentModel.Container
       Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
       Me.ToolTip1.Active = True
       Me.Frame1 = New System.Windows.Forms.GroupBox
       Me.lblErros = New System.Windows.Forms.Label
       Me.lblNErros = New System.Windows.Forms.Label
       Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
       Me._Command1_31 = New System.Windows.Forms.Button
       Me._Command1_30 = New System.Windows.Forms.Button
       Me._Command1_29 = New System.Windows.Forms.Button
       Me._Command1_28 = New System.Windows.Forms.Button
       Me._Command1_27 = New System.Windows.Forms.Button
       Me._Command1_26 = New System.Windows.Forms.Button
       Me._Command1_25 = New System.Windows.Forms.Button
       Me._Command1_24 = New System.Windows.Forms.Button
       Me._Command1_23 = New System.Windows.Forms.Button
       Me._Command1_22 = New System.Windows.Forms.Button
       Me._Command1_21 = New System.Windows.Forms.Button
       Me._Command1_20 = New System.Windows.Forms.Button
       Me._Command1_19 = New System.Windows.Forms.Button
       Me._Command1_18 = New System.Windows.Forms.Button
       Me._Command1_17 = New System.Windows.Forms.Button
       Me._Command1_16 = New System.Windows.Forms.Button
       Me._Command1_15 = New System.Windows.Forms.Button
       Me._Command1_14 = New System.Windows.Forms.Button
       Me._Command1_13 = New System.Windows.Forms.Button
       Me._Command1_12 = New System.Windows.Forms.Button
       Me._Command1_11 = New System.Windows.Forms.Button
       Me._Command1_10 = New System.Windows.Forms.Button
       Me._Command1_9 = New System.Windows.Forms.Button
       Me._Command1_8 = New System.Windows.Forms.Button
       Me._Command1_7 = New System.Windows.Forms.Button
       Me._Command1_6 = New System.Windows.Forms.Button
       Me._Command1_5 = New System.Windows.Forms.Button
       Me._Command1_4 = New System.Windows.Forms.Button
       Me._Command1_3 = New System.Windows.Forms.Button
       Me._Command1_2 = New System.Windows.Forms.Button
       Me._Command1_1 = New System.Windows.Forms.Button
       Me._Command1_0 = New System.Windows.Forms.Button
       Me.Frame2 = New System.Windows.Forms.GroupBox
       Me.TxtCartao = New System.Windows.Forms.TextBox
       Me.TxtMensagem = New System.Windows.Forms.TextBox
       Me.Label3 = New System.Windows.Forms.Label
       Me.Label2 = New System.Windows.Forms.Label
       Me.Label1 = New System.Windows.Forms.Label
       Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
       Me.MainMenu1 = New System.Windows.Forms.MainMenu
       Me.Sai = New System.Windows.Forms.MenuItem
       CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.Text = "Exemplo VB"
       Me.ClientSize = New System.Drawing.Size(599, 273)
       Me.Location = New System.Drawing.Point(11, 49)
       Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.MaximizeBox = False
       Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
       Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
       Me.BackColor = System.Drawing.SystemColors.Control
       Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
       Me.ControlBox = True
       Me.Enabled = True
       Me.KeyPreview = False
       Me.MinimizeBox = True
       Me.Cursor = System.Windows.Forms.Cursors.Default
       Me.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.ShowInTaskbar = True
       Me.HelpButton = False
       Me.WindowState = System.Windows.Forms.FormWindowState.Normal
       Me.Name = "Form1"
       Me.Frame1.Text = "Erros de comunicação"
       Me.Frame1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Frame1.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(0, Byte), CType(0, Byte))
       Me.Frame1.Size = New System.Drawing.Size(199, 49)
       Me.Frame1.Location = New System.Drawing.Point(14, 204)
       Me.Frame1.TabIndex = 38
       Me.Frame1.BackColor = System.Drawing.SystemColors.Control
       Me.Frame1.Enabled = True
       Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Frame1.Visible = True
       Me.Frame1.Name = "Frame1"
       Me.lblErros.Text = "0"
       Me.lblErros.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.lblErros.Size = New System.Drawing.Size(43, 15)
       Me.lblErros.Location = New System.Drawing.Point(144, 22)
       Me.lblErros.TabIndex = 40
       Me.lblErros.TextAlign = System.Drawing.ContentAlignment.TopLeft
       Me.lblErros.BackColor = System.Drawing.SystemColors.Control
       Me.lblErros.Enabled = True
       Me.lblErros.ForeColor = System.Drawing.SystemColors.ControlText
       Me.lblErros.Cursor = System.Windows.Forms.Cursors.Default
       Me.lblErros.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.lblErros.UseMnemonic = True
       Me.lblErros.Visible = True
       Me.lblErros.AutoSize = False
       Me.lblErros.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.lblErros.Name = "lblErros"
       Me.lblNErros.Text = "Número de Erros:"
       Me.lblNErros.Size = New System.Drawing.Size(107, 13)
       Me.lblNErros.Location = New System.Drawing.Point(18, 22)
       Me.lblNErros.TabIndex = 39
       Me.lblNErros.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.lblNErros.TextAlign = System.Drawing.ContentAlignment.TopLeft
       Me.lblNErros.BackColor = System.Drawing.SystemColors.Control
       Me.lblNErros.Enabled = True
       Me.lblNErros.ForeColor = System.Drawing.SystemColors.ControlText
       Me.lblNErros.Cursor = System.Windows.Forms.Cursors.Default
       Me.lblNErros.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.lblNErros.UseMnemonic = True
       Me.lblNErros.Visible = True
       Me.lblNErros.AutoSize = False
       Me.lblNErros.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.lblNErros.Name = "lblNErros"
       Me.Timer1.Interval = 200
       Me.Timer1.Enabled = True
       Me._Command1_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_31.Text = "Term 32"
       Me._Command1_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_31.Size = New System.Drawing.Size(71, 17)
       Me._Command1_31.Location = New System.Drawing.Point(518, 182)
       Me._Command1_31.TabIndex = 32
       Me._Command1_31.Visible = False
       Me._Command1_31.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_31.CausesValidation = True
       Me._Command1_31.Enabled = True
       Me._Command1_31.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_31.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_31.TabStop = True
       Me._Command1_31.Name = "_Command1_31"
       Me._Command1_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_30.Text = "Term 31"
       Me._Command1_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_30.Size = New System.Drawing.Size(71, 17)
       Me._Command1_30.Location = New System.Drawing.Point(446, 182)
       Me._Command1_30.TabIndex = 31
       Me._Command1_30.Visible = False
       Me._Command1_30.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_30.CausesValidation = True
       Me._Command1_30.Enabled = True
       Me._Command1_30.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_30.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_30.TabStop = True
       Me._Command1_30.Name = "_Command1_30"
       Me._Command1_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_29.Text = "Term 30"
       Me._Command1_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_29.Size = New System.Drawing.Size(71, 17)
       Me._Command1_29.Location = New System.Drawing.Point(374, 182)
       Me._Command1_29.TabIndex = 30
       Me._Command1_29.Visible = False
       Me._Command1_29.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_29.CausesValidation = True
       Me._Command1_29.Enabled = True
       Me._Command1_29.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_29.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_29.TabStop = True
       Me._Command1_29.Name = "_Command1_29"
       Me._Command1_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_28.Text = "Term 29"
       Me._Command1_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_28.Size = New System.Drawing.Size(71, 17)
       Me._Command1_28.Location = New System.Drawing.Point(302, 182)
       Me._Command1_28.TabIndex = 29
       Me._Command1_28.Visible = False
       Me._Command1_28.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_28.CausesValidation = True
       Me._Command1_28.Enabled = True
       Me._Command1_28.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_28.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_28.TabStop = True
       Me._Command1_28.Name = "_Command1_28"
       Me._Command1_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_27.Text = "Term 28"
       Me._Command1_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_27.Size = New System.Drawing.Size(71, 17)
       Me._Command1_27.Location = New System.Drawing.Point(230, 182)
       Me._Command1_27.TabIndex = 28
       Me._Command1_27.Visible = False
       Me._Command1_27.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_27.CausesValidation = True
       Me._Command1_27.Enabled = True
       Me._Command1_27.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_27.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_27.TabStop = True
       Me._Command1_27.Name = "_Command1_27"
       Me._Command1_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_26.Text = "Term 27"
       Me._Command1_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_26.Size = New System.Drawing.Size(71, 17)
       Me._Command1_26.Location = New System.Drawing.Point(158, 182)
       Me._Command1_26.TabIndex = 27
       Me._Command1_26.Visible = False
       Me._Command1_26.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_26.CausesValidation = True
       Me._Command1_26.Enabled = True
       Me._Command1_26.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_26.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_26.TabStop = True
       Me._Command1_26.Name = "_Command1_26"
       Me._Command1_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_25.Text = "Term 26"
       Me._Command1_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_25.Size = New System.Drawing.Size(71, 17)
       Me._Command1_25.Location = New System.Drawing.Point(86, 182)
       Me._Command1_25.TabIndex = 26
       Me._Command1_25.Visible = False
       Me._Command1_25.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_25.CausesValidation = True
       Me._Command1_25.Enabled = True
       Me._Command1_25.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_25.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_25.TabStop = True
       Me._Command1_25.Name = "_Command1_25"
       Me._Command1_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_24.Text = "Term 25"
       Me._Command1_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_24.Size = New System.Drawing.Size(71, 17)
       Me._Command1_24.Location = New System.Drawing.Point(14, 182)
       Me._Command1_24.TabIndex = 25
       Me._Command1_24.Visible = False
       Me._Command1_24.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_24.CausesValidation = True
       Me._Command1_24.Enabled = True
       Me._Command1_24.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_24.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_24.TabStop = True
       Me._Command1_24.Name = "_Command1_24"
       Me._Command1_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_23.Text = "Term 24"
       Me._Command1_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_23.Size = New System.Drawing.Size(71, 17)
       Me._Command1_23.Location = New System.Drawing.Point(518, 164)
       Me._Command1_23.TabIndex = 24
       Me._Command1_23.Visible = False
       Me._Command1_23.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_23.CausesValidation = True
       Me._Command1_23.Enabled = True
       Me._Command1_23.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_23.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_23.TabStop = True
       Me._Command1_23.Name = "_Command1_23"
       Me._Command1_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_22.Text = "Term 23"
       Me._Command1_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_22.Size = New System.Drawing.Size(71, 17)
       Me._Command1_22.Location = New System.Drawing.Point(446, 164)
       Me._Command1_22.TabIndex = 23
       Me._Command1_22.Visible = False
       Me._Command1_22.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_22.CausesValidation = True
       Me._Command1_22.Enabled = True
       Me._Command1_22.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_22.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_22.TabStop = True
       Me._Command1_22.Name = "_Command1_22"
       Me._Command1_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_21.Text = "Term 22"
       Me._Command1_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_21.Size = New System.Drawing.Size(71, 17)
       Me._Command1_21.Location = New System.Drawing.Point(374, 164)
       Me._Command1_21.TabIndex = 22
       Me._Command1_21.Visible = False
       Me._Command1_21.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_21.CausesValidation = True
       Me._Command1_21.Enabled = True
       Me._Command1_21.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_21.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_21.TabStop = True
       Me._Command1_21.Name = "_Command1_21"
       Me._Command1_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_20.Text = "Term 21"
       Me._Command1_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_20.Size = New System.Drawing.Size(71, 17)
       Me._Command1_20.Location = New System.Drawing.Point(302, 164)
       Me._Command1_20.TabIndex = 21
       Me._Command1_20.Visible = False
       Me._Command1_20.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_20.CausesValidation = True
       Me._Command1_20.Enabled = True
       Me._Command1_20.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_20.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_20.TabStop = True
       Me._Command1_20.Name = "_Command1_20"
       Me._Command1_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_19.Text = "Term 20"
       Me._Command1_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_19.Size = New System.Drawing.Size(71, 17)
       Me._Command1_19.Location = New System.Drawing.Point(230, 164)
       Me._Command1_19.TabIndex = 20
       Me._Command1_19.Visible = False
       Me._Command1_19.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_19.CausesValidation = True
       Me._Command1_19.Enabled = True
       Me._Command1_19.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_19.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_19.TabStop = True
       Me._Command1_19.Name = "_Command1_19"
       Me._Command1_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_18.Text = "Term 19"
       Me._Command1_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_18.Size = New System.Drawing.Size(71, 17)
       Me._Command1_18.Location = New System.Drawing.Point(158, 164)
       Me._Command1_18.TabIndex = 19
       Me._Command1_18.Visible = False
       Me._Command1_18.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_18.CausesValidation = True
       Me._Command1_18.Enabled = True
       Me._Command1_18.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_18.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_18.TabStop = True
       Me._Command1_18.Name = "_Command1_18"
       Me._Command1_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_17.Text = "Term 18"
       Me._Command1_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_17.Size = New System.Drawing.Size(71, 17)
       Me._Command1_17.Location = New System.Drawing.Point(86, 164)
       Me._Command1_17.TabIndex = 18
       Me._Command1_17.Visible = False
       Me._Command1_17.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_17.CausesValidation = True
       Me._Command1_17.Enabled = True
       Me._Command1_17.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_17.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_17.TabStop = True
       Me._Command1_17.Name = "_Command1_17"
       Me._Command1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_16.Text = "Term 17"
       Me._Command1_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_16.Size = New System.Drawing.Size(71, 17)
       Me._Command1_16.Location = New System.Drawing.Point(14, 164)
       Me._Command1_16.TabIndex = 17
       Me._Command1_16.Visible = False
       Me._Command1_16.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_16.CausesValidation = True
       Me._Command1_16.Enabled = True
       Me._Command1_16.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_16.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_16.TabStop = True
       Me._Command1_16.Name = "_Command1_16"
       Me._Command1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_15.Text = "Term 16"
       Me._Command1_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_15.Size = New System.Drawing.Size(71, 17)
       Me._Command1_15.Location = New System.Drawing.Point(518, 146)
       Me._Command1_15.TabIndex = 16
       Me._Command1_15.Visible = False
       Me._Command1_15.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_15.CausesValidation = True
       Me._Command1_15.Enabled = True
       Me._Command1_15.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_15.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_15.TabStop = True
       Me._Command1_15.Name = "_Command1_15"
       Me._Command1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_14.Text = "Term 15"
       Me._Command1_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_14.Size = New System.Drawing.Size(71, 17)
       Me._Command1_14.Location = New System.Drawing.Point(446, 146)
       Me._Command1_14.TabIndex = 15
       Me._Command1_14.Visible = False
       Me._Command1_14.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_14.CausesValidation = True
       Me._Command1_14.Enabled = True
       Me._Command1_14.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_14.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_14.TabStop = True
       Me._Command1_14.Name = "_Command1_14"
       Me._Command1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_13.Text = "Term 14"
       Me._Command1_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_13.Size = New System.Drawing.Size(71, 17)
       Me._Command1_13.Location = New System.Drawing.Point(374, 146)
       Me._Command1_13.TabIndex = 14
       Me._Command1_13.Visible = False
       Me._Command1_13.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_13.CausesValidation = True
       Me._Command1_13.Enabled = True
       Me._Command1_13.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_13.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_13.TabStop = True
       Me._Command1_13.Name = "_Command1_13"
       Me._Command1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_12.Text = "Term 13"
       Me._Command1_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_12.Size = New System.Drawing.Size(71, 17)
       Me._Command1_12.Location = New System.Drawing.Point(302, 146)
       Me._Command1_12.TabIndex = 13
       Me._Command1_12.Visible = False
       Me._Command1_12.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_12.CausesValidation = True
       Me._Command1_12.Enabled = True
       Me._Command1_12.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_12.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_12.TabStop = True
       Me._Command1_12.Name = "_Command1_12"
       Me._Command1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_11.Text = "Term 12"
       Me._Command1_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_11.Size = New System.Drawing.Size(71, 17)
       Me._Command1_11.Location = New System.Drawing.Point(230, 146)
       Me._Command1_11.TabIndex = 12
       Me._Command1_11.Visible = False
       Me._Command1_11.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_11.CausesValidation = True
       Me._Command1_11.Enabled = True
       Me._Command1_11.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_11.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_11.TabStop = True
       Me._Command1_11.Name = "_Command1_11"
       Me._Command1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_10.Text = "Term 11"
       Me._Command1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_10.Size = New System.Drawing.Size(71, 17)
       Me._Command1_10.Location = New System.Drawing.Point(158, 146)
       Me._Command1_10.TabIndex = 11
       Me._Command1_10.Visible = False
       Me._Command1_10.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_10.CausesValidation = True
       Me._Command1_10.Enabled = True
       Me._Command1_10.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_10.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_10.TabStop = True
       Me._Command1_10.Name = "_Command1_10"
       Me._Command1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_9.Text = "Term 10"
       Me._Command1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_9.Size = New System.Drawing.Size(71, 17)
       Me._Command1_9.Location = New System.Drawing.Point(86, 146)
       Me._Command1_9.TabIndex = 10
       Me._Command1_9.Visible = False
       Me._Command1_9.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_9.CausesValidation = True
       Me._Command1_9.Enabled = True
       Me._Command1_9.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_9.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_9.TabStop = True
       Me._Command1_9.Name = "_Command1_9"
       Me._Command1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_8.Text = "Term 9"
       Me._Command1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_8.Size = New System.Drawing.Size(71, 17)
       Me._Command1_8.Location = New System.Drawing.Point(14, 146)
       Me._Command1_8.TabIndex = 9
       Me._Command1_8.Visible = False
       Me._Command1_8.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_8.CausesValidation = True
       Me._Command1_8.Enabled = True
       Me._Command1_8.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_8.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_8.TabStop = True
       Me._Command1_8.Name = "_Command1_8"
       Me._Command1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_7.Text = "Term 8"
       Me._Command1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_7.Size = New System.Drawing.Size(71, 17)
       Me._Command1_7.Location = New System.Drawing.Point(518, 128)
       Me._Command1_7.TabIndex = 8
       Me._Command1_7.Visible = False
       Me._Command1_7.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_7.CausesValidation = True
       Me._Command1_7.Enabled = True
       Me._Command1_7.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_7.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_7.TabStop = True
       Me._Command1_7.Name = "_Command1_7"
       Me._Command1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_6.Text = "Term 7"
       Me._Command1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_6.Size = New System.Drawing.Size(71, 17)
       Me._Command1_6.Location = New System.Drawing.Point(446, 128)
       Me._Command1_6.TabIndex = 7
       Me._Command1_6.Visible = False
       Me._Command1_6.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_6.CausesValidation = True
       Me._Command1_6.Enabled = True
       Me._Command1_6.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_6.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_6.TabStop = True
       Me._Command1_6.Name = "_Command1_6"
       Me._Command1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_5.Text = "Term 6"
       Me._Command1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_5.Size = New System.Drawing.Size(71, 17)
       Me._Command1_5.Location = New System.Drawing.Point(374, 128)
       Me._Command1_5.TabIndex = 6
       Me._Command1_5.Visible = False
       Me._Command1_5.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_5.CausesValidation = True
       Me._Command1_5.Enabled = True
       Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_5.TabStop = True
       Me._Command1_5.Name = "_Command1_5"
       Me._Command1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_4.Text = "Term 5"
       Me._Command1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_4.Size = New System.Drawing.Size(71, 17)
       Me._Command1_4.Location = New System.Drawing.Point(302, 128)
       Me._Command1_4.TabIndex = 5
       Me._Command1_4.Visible = False
       Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_4.CausesValidation = True
       Me._Command1_4.Enabled = True
       Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_4.TabStop = True
       Me._Command1_4.Name = "_Command1_4"
       Me._Command1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_3.Text = "Term 4"
       Me._Command1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_3.Size = New System.Drawing.Size(71, 17)
       Me._Command1_3.Location = New System.Drawing.Point(230, 128)
       Me._Command1_3.TabIndex = 4
       Me._Command1_3.Visible = False
       Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_3.CausesValidation = True
       Me._Command1_3.Enabled = True
       Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_3.TabStop = True
       Me._Command1_3.Name = "_Command1_3"
       Me._Command1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_2.Text = "Term 3"
       Me._Command1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_2.Size = New System.Drawing.Size(71, 17)
       Me._Command1_2.Location = New System.Drawing.Point(158, 128)
       Me._Command1_2.TabIndex = 3
       Me._Command1_2.Visible = False
       Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_2.CausesValidation = True
       Me._Command1_2.Enabled = True
       Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_2.TabStop = True
       Me._Command1_2.Name = "_Command1_2"
       Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_1.Text = "Term 2"
       Me._Command1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_1.Size = New System.Drawing.Size(71, 17)
       Me._Command1_1.Location = New System.Drawing.Point(86, 128)
       Me._Command1_1.TabIndex = 2
       Me._Command1_1.Visible = False
       Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_1.CausesValidation = True
       Me._Command1_1.Enabled = True
       Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_1.TabStop = True
       Me._Command1_1.Name = "_Command1_1"
       Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       Me._Command1_0.Text = "Term 1"
       Me._Command1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me._Command1_0.Size = New System.Drawing.Size(71, 17)
       Me._Command1_0.Location = New System.Drawing.Point(14, 128)
       Me._Command1_0.TabIndex = 1
       Me._Command1_0.Visible = False
       Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
       Me._Command1_0.CausesValidation = True
       Me._Command1_0.Enabled = True
       Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
       Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_0.TabStop = True
       Me._Command1_0.Name = "_Command1_0"
       Me.Frame2.Text = "Comunicação com Terminal Nº1"
       Me.Frame2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Frame2.ForeColor = System.Drawing.Color.FromARGB(CType(0, Byte), CType(0, Byte), CType(192, Byte))
       Me.Frame2.Size = New System.Drawing.Size(575, 97)
       Me.Frame2.Location = New System.Drawing.Point(14, 20)
       Me.Frame2.TabIndex = 0
       Me.Frame2.BackColor = System.Drawing.SystemColors.Control
       Me.Frame2.Enabled = True
       Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Frame2.Visible = True
       Me.Frame2.Name = "Frame2"
       Me.TxtCartao.AutoSize = False
       Me.TxtCartao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.TxtCartao.Size = New System.Drawing.Size(395, 19)
       Me.TxtCartao.Location = New System.Drawing.Point(164, 56)
       Me.TxtCartao.TabIndex = 37
       Me.ToolTip1.SetToolTip(Me.TxtCartao, "Texto recebido do microterminal")
       Me.TxtCartao.AcceptsReturn = True
       Me.TxtCartao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
       Me.TxtCartao.BackColor = System.Drawing.SystemColors.Window
       Me.TxtCartao.CausesValidation = True
       Me.TxtCartao.Enabled = True
       Me.TxtCartao.ForeColor = System.Drawing.SystemColors.WindowText
       Me.TxtCartao.HideSelection = True
       Me.TxtCartao.ReadOnly = False
       Me.TxtCartao.MaxLength = 0
       Me.TxtCartao.Cursor = System.Windows.Forms.Cursors.IBeam
       Me.TxtCartao.MultiLine = False
       Me.TxtCartao.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.TxtCartao.ScrollBars = System.Windows.Forms.ScrollBars.None
       Me.TxtCartao.TabStop = True
       Me.TxtCartao.Visible = True
       Me.TxtCartao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me.TxtCartao.Name = "TxtCartao"
       Me.TxtMensagem.AutoSize = False
       Me.TxtMensagem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.TxtMensagem.Size = New System.Drawing.Size(395, 19)
       Me.TxtMensagem.Location = New System.Drawing.Point(164, 22)
       Me.TxtMensagem.TabIndex = 35
       Me.TxtMensagem.Text = "LIBERADA"
       Me.ToolTip1.SetToolTip(Me.TxtMensagem, "Aqui deve ser digitado o texto a ser enviado aos microterminais Passo")
       Me.TxtMensagem.AcceptsReturn = True
       Me.TxtMensagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
       Me.TxtMensagem.BackColor = System.Drawing.SystemColors.Window
       Me.TxtMensagem.CausesValidation = True
       Me.TxtMensagem.Enabled = True
       Me.TxtMensagem.ForeColor = System.Drawing.SystemColors.WindowText
       Me.TxtMensagem.HideSelection = True
       Me.TxtMensagem.ReadOnly = False
       Me.TxtMensagem.MaxLength = 0
       Me.TxtMensagem.Cursor = System.Windows.Forms.Cursors.IBeam
       Me.TxtMensagem.MultiLine = False
       Me.TxtMensagem.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.TxtMensagem.ScrollBars = System.Windows.Forms.ScrollBars.None
       Me.TxtMensagem.TabStop = True
       Me.TxtMensagem.Visible = True
       Me.TxtMensagem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me.TxtMensagem.Name = "TxtMensagem"
       Me.Label3.Text = "Texto recebido:"
       Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label3.Size = New System.Drawing.Size(143, 15)
       Me.Label3.Location = New System.Drawing.Point(14, 58)
       Me.Label3.TabIndex = 36
       Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
       Me.Label3.BackColor = System.Drawing.SystemColors.Control
       Me.Label3.Enabled = True
       Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label3.UseMnemonic = True
       Me.Label3.Visible = True
       Me.Label3.AutoSize = False
       Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.Label3.Name = "Label3"
       Me.Label2.Text = "Texto a ser transmitido:"
       Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label2.Size = New System.Drawing.Size(143, 15)
       Me.Label2.Location = New System.Drawing.Point(14, 24)
       Me.Label2.TabIndex = 34
       Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
       Me.Label2.BackColor = System.Drawing.SystemColors.Control
       Me.Label2.Enabled = True
       Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label2.UseMnemonic = True
       Me.Label2.Visible = True
       Me.Label2.AutoSize = False
       Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.Label2.Name = "Label2"
       Me.Label1.Text = "Software exemplo de comunicação com equipamentos Passo utilizando a ca100.dll"
       Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label1.ForeColor = System.Drawing.Color.FromARGB(CType(0, Byte), CType(0, Byte), CType(192, Byte))
       Me.Label1.Size = New System.Drawing.Size(579, 15)
       Me.Label1.Location = New System.Drawing.Point(14, 2)
       Me.Label1.TabIndex = 33
       Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
       Me.Label1.BackColor = System.Drawing.SystemColors.Control
       Me.Label1.Enabled = True
       Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label1.UseMnemonic = True
       Me.Label1.Visible = True
       Me.Label1.AutoSize = False
       Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.Label1.Name = "Label1"
       Me.Sai.Text = "Sai&r"
       Me.Sai.Checked = False
       Me.Sai.Enabled = True
       Me.Sai.Visible = True
       Me.Sai.MdiList = False
       Me.Controls.Add(Me.Frame1)
       Me.Controls.Add(Me._Command1_31)
       Me.Controls.Add(Me._Command1_30)
       Me.Controls.Add(Me._Command1_29)
       Me.Controls.Add(Me._Command1_28)
       Me.Controls.Add(Me._Command1_27)
       Me.Controls.Add(Me._Command1_26)
       Me.Controls.Add(Me._Command1_25)
       Me.Controls.Add(Me._Command1_24)
       Me.Controls.Add(Me._Command1_23)
       Me.Controls.Add(Me._Command1_22)
       Me.Controls.Add(Me._Command1_21)
       Me.Controls.Add(Me._Command1_20)
       Me.Controls.Add(Me._Command1_19)
       Me.Controls.Add(Me._Command1_18)
       Me.Controls.Add(Me._Command1_17)
       Me.Controls.Add(Me._Command1_16)
       Me.Controls.Add(Me._Command1_15)
       Me.Controls.Add(Me._Command1_14)
       Me.Controls.Add(Me._Command1_13)
       Me.Controls.Add(Me._Command1_12)
       Me.Controls.Add(Me._Command1_11)
       Me.Controls.Add(Me._Command1_10)
       Me.Controls.Add(Me._Command1_9)
       Me.Controls.Add(Me._Command1_8)
       Me.Controls.Add(Me._Command1_7)
       Me.Controls.Add(Me._Command1_6)
       Me.Controls.Add(Me._Command1_5)
       Me.Controls.Add(Me._Command1_4)
       Me.Controls.Add(Me._Command1_3)
       Me.Controls.Add(Me._Command1_2)
       Me.Controls.Add(Me._Command1_1)
       Me.Controls.Add(Me._Command1_0)
       Me.Controls.Add(Me.Frame2)
       Me.Controls.Add(Me.Label1)
       Me.Frame1.Controls.Add(Me.lblErros)
       Me.Frame1.Controls.Add(Me.lblNErros)
       Me.Frame2.Controls.Add(Me.TxtCartao)
       Me.Frame2.Controls.Add(Me.TxtMensagem)
       Me.Frame2.Controls.Add(Me.Label3)
       Me.Frame2.Controls.Add(Me.Label2)
       Me.Command1.SetIndex(_Command1_31, CType(31, Short))
       Me.Command1.SetIndex(_Command1_30, CType(30, Short))
       Me.Command1.SetIndex(_Command1_29, CType(29, Short))
       Me.Command1.SetIndex(_Command1_28, CType(28, Short))
       Me.Command1.SetIndex(_Command1_27, CType(27, Short))
       Me.Command1.SetIndex(_Command1_26, CType(26, Short))
       Me.Command1.SetIndex(_Command1_25, CType(25, Short))
       Me.Command1.SetIndex(_Command1_24, CType(24, Short))
       Me.Command1.SetIndex(_Command1_23, CType(23, Short))
       Me.Command1.SetIndex(_Command1_22, CType(22, Short))
       Me.Command1.SetIndex(_Command1_21, CType(21, Short))
       Me.Command1.SetIndex(_Command1_20, CType(20, Short))
       Me.Command1.SetIndex(_Command1_19, CType(19, Short))
       Me.Command1.SetIndex(_Command1_18, CType(18, Short))
       Me.Command1.SetIndex(_Command1_17, CType(17, Short))
       Me.Command1.SetIndex(_Command1_16, CType(16, Short))
       Me.Command1.SetIndex(_Command1_15, CType(15, Short))
       Me.Command1.SetIndex(_Command1_14, CType(14, Short))
       Me.Command1.SetIndex(_Command1_13, CType(13, Short))
       Me.Command1.SetIndex(_Command1_12, CType(12, Short))
       Me.Command1.SetIndex(_Command1_11, CType(11, Short))
       Me.Command1.SetIndex(_Command1_10, CType(10, Short))
       Me.Command1.SetIndex(_Command1_9, CType(9, Short))
       Me.Command1.SetIndex(_Command1_8, CType(8, Short))
       Me.Command1.SetIndex(_Command1_7, CType(7, Short))
       Me.Command1.SetIndex(_Command1_6, CType(6, Short))
       Me.Command1.SetIndex(_Command1_5, CType(5, Short))
       Me.Command1.SetIndex(_Command1_4, CType(4, Short))
       Me.Command1.SetIndex(_Command1_3, CType(3, Short))
       Me.Command1.SetIndex(_Command1_2, CType(2, Short))
       Me.Command1.SetIndex(_Command1_1, CType(1, Short))
       Me.Command1.SetIndex(_Command1_0, CType(0, Short))
       CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
       Me.Sai.Index = 0
       Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Sai})
       Me.Menu = Me.MainMenu1
   End Sub
#End Region 
   End Class
