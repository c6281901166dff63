Partial Class frmWaitingList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents lblLastname As System.Windows.Forms.Label
    Friend WithEvents lblFirstname As System.Windows.Forms.Label
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblCurrentWaitinglist As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents lstWaitingList As System.Windows.Forms.ListBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.lblInstructions = New System.Windows.Forms.Label()
        Me.lblLastname = New System.Windows.Forms.Label()
        Me.lblFirstname = New System.Windows.Forms.Label()
        Me.txtLastname = New System.Windows.Forms.TextBox()
        Me.txtFirstname = New System.Windows.Forms.TextBox()
        Me.btnSubmit = New System.Windows.Forms.Button()
        Me.lstWaitingList = New System.Windows.Forms.ListBox()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblCurrentWaitinglist = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblHeading
        '
        Me.lblHeading.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.Location = New System.Drawing.Point(8, 8)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(344, 32)
        Me.lblHeading.TabIndex = 4
        Me.lblHeading.Text = "State of Arkansas Revenue Department"
        Me.lblHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(8, 48)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(312, 23)
        Me.lblInstructions.TabIndex = 5
        Me.lblInstructions.Text = "Please enter your name below to be added to the waiting list."
        '
        'lblLastname
        '
        Me.lblLastname.Location = New System.Drawing.Point(184, 80)
        Me.lblLastname.Name = "lblLastname"
        Me.lblLastname.Size = New System.Drawing.Size(64, 23)
        Me.lblLastname.TabIndex = 7
        Me.lblLastname.Text = "&Last name:"
        '
        'lblFirstname
        '
        Me.lblFirstname.Location = New System.Drawing.Point(8, 80)
        Me.lblFirstname.Name = "lblFirstname"
        Me.lblFirstname.Size = New System.Drawing.Size(64, 23)
        Me.lblFirstname.TabIndex = 6
        Me.lblFirstname.Text = "&First name:"
        '
        'txtLastname
        '
        Me.txtLastname.Location = New System.Drawing.Point(248, 80)
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.TabIndex = 1
        Me.txtLastname.Text = ""
        '
        'txtFirstname
        '
        Me.txtFirstname.Location = New System.Drawing.Point(72, 80)
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.TabIndex = 0
        Me.txtFirstname.Text = ""
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(360, 80)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.TabIndex = 2
        Me.btnSubmit.Text = "&Submit"
        '
        'lstWaitingList
        '
        Me.lstWaitingList.Location = New System.Drawing.Point(8, 152)
        Me.lstWaitingList.Name = "lstWaitingList"
        Me.lstWaitingList.Size = New System.Drawing.Size(296, 95)
        Me.lstWaitingList.TabIndex = 10
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblLine.Location = New System.Drawing.Point(-8, 112)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(456, 1)
        Me.lblLine.TabIndex = 8
        '
        'lblCurrentWaitinglist
        '
        Me.lblCurrentWaitinglist.Location = New System.Drawing.Point(8, 120)
        Me.lblCurrentWaitinglist.Name = "lblCurrentWaitinglist"
        Me.lblCurrentWaitinglist.TabIndex = 9
        Me.lblCurrentWaitinglist.Text = "Current waiting list:"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(312, 152)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(96, 23)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "&Remove from list"
        '
        'frmWaitingList
        '
        Me.AcceptButton = Me.btnSubmit
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 262)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblCurrentWaitinglist)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lstWaitingList)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.txtFirstname)
        Me.Controls.Add(Me.txtLastname)
        Me.Controls.Add(Me.lblFirstname)
        Me.Controls.Add(Me.lblLastname)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.lblHeading)
        Me.Name = "frmWaitingList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "State of Arkansas Revenue Department"
        Me.ResumeLayout(False)

    End Sub

End Class
