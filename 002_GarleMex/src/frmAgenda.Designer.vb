<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgenda
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgenda))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.Button_Eventos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Contactos = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.Scheduler_Agenda = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Scheduler_Agenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Eventos
        '
        Me.Button_Eventos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Eventos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Eventos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Eventos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Eventos.Appearance.Options.UseBackColor = True
        Me.Button_Eventos.Appearance.Options.UseForeColor = True
        Me.Button_Eventos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Eventos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Eventos.Location = New System.Drawing.Point(19, 100)
        Me.Button_Eventos.Name = "Button_Eventos"
        Me.Button_Eventos.Size = New System.Drawing.Size(108, 18)
        Me.Button_Eventos.TabIndex = 25
        Me.Button_Eventos.Text = "Eventos"
        '
        'Button_Contactos
        '
        Me.Button_Contactos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Contactos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Contactos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Contactos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Contactos.Appearance.Options.UseBackColor = True
        Me.Button_Contactos.Appearance.Options.UseForeColor = True
        Me.Button_Contactos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Contactos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Contactos.Location = New System.Drawing.Point(134, 100)
        Me.Button_Contactos.Name = "Button_Contactos"
        Me.Button_Contactos.Size = New System.Drawing.Size(108, 18)
        Me.Button_Contactos.TabIndex = 24
        Me.Button_Contactos.Text = "Contactos"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(308, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(434, 54)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Agenda"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = CType(resources.GetObject("Picture_logoLamb.Image"), System.Drawing.Image)
        Me.Picture_logoLamb.Location = New System.Drawing.Point(919, 17)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 22
        Me.Picture_logoLamb.TabStop = False
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 21
        Me.Picture_LogoCliente.TabStop = False
        '
        'Scheduler_Agenda
        '
        Me.Scheduler_Agenda.Location = New System.Drawing.Point(254, 141)
        Me.Scheduler_Agenda.Name = "Scheduler_Agenda"
        Me.Scheduler_Agenda.Size = New System.Drawing.Size(785, 525)
        Me.Scheduler_Agenda.Start = New Date(2016, 6, 29, 0, 0, 0, 0)
        Me.Scheduler_Agenda.Storage = Me.SchedulerStorage1
        Me.Scheduler_Agenda.TabIndex = 26
        Me.Scheduler_Agenda.Text = "SchedulerControl1"
        Me.Scheduler_Agenda.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.Scheduler_Agenda.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(15, 141)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 27
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(92, 384)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmAgenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1051, 678)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Scheduler_Agenda)
        Me.Controls.Add(Me.Button_Eventos)
        Me.Controls.Add(Me.Button_Contactos)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Name = "frmAgenda"
        Me.Text = "Agenda."
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Scheduler_Agenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Eventos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Contactos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Scheduler_Agenda As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Button1 As Button
End Class
