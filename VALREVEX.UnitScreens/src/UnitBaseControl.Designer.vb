Partial Class UnitBaseControl
    Inherits System.Windows.Forms.UserControl

    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            Reset()

            Try
                If m_TickTimer IsNot Nothing Then
                    m_TickTimer.Enabled = False
                    m_TickTimer.Dispose()
                    m_TickTimer = Nothing
                End If
            Catch
            End Try

            Try
                If m_BackgroundWorker IsNot Nothing AndAlso m_BackgroundWorker.IsBusy Then
                    m_BackgroundWorker.CancelAsync()
                End If
            Catch
            End Try

            If Me.m_PrintDialog IsNot Nothing Then
                RemoveHandler Me.m_PrintDialog.Document.PrintPage, AddressOf PrintPage
                Me.m_PrintDialog.Document.Dispose()
                Me.m_PrintDialog.Dispose()
                Me.m_PrintDialog = Nothing
            End If

            If m_PrintPen IsNot Nothing Then
                m_PrintPen.Dispose()
                m_PrintPen = Nothing
            End If
            If m_PrintSf IsNot Nothing Then
                m_PrintSf.Dispose()
                m_PrintSf = Nothing
            End If
            If m_HeaderFont IsNot Nothing Then
                m_HeaderFont.Dispose()
                m_HeaderFont = Nothing
            End If

            Try
                m_Unit = Nothing
            Catch
            End Try

            Try
                m_UnitCompanion = Nothing
            Catch
            End Try

        End If

        If components IsNot Nothing Then
            components.Dispose()
            components = Nothing
        End If

        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUnitName = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblUnitName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitName.Location = New System.Drawing.Point(0, 0)
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(514, 34)
        Me.lblUnitName.TabIndex = 1
        Me.lblUnitName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblHelp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHelp.CausesValidation = False
        Me.lblHelp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.Location = New System.Drawing.Point(0, 423)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(514, 47)
        Me.lblHelp.TabIndex = 0
        '
        'UnitBaseControl
        '
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lblUnitName)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UnitBaseControl"
        Me.Size = New System.Drawing.Size(514, 470)
        Me.ResumeLayout(False)

    End Sub
    Protected components As System.ComponentModel.IContainer
    Protected WithEvents lblUnitName As System.Windows.Forms.Label
    Protected WithEvents lblHelp As System.Windows.Forms.Label
End Class
