<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teclado
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.pnButtonContainer = New System.Windows.Forms.Panel()
        Me.btEspacio = New Tecla.Tecla()
        Me.btComa = New Tecla.Tecla()
        Me.btGuion = New Tecla.Tecla()
        Me.btPunto = New Tecla.Tecla()
        Me.btM = New Tecla.Tecla()
        Me.btN = New Tecla.Tecla()
        Me.btB = New Tecla.Tecla()
        Me.btV = New Tecla.Tecla()
        Me.btC = New Tecla.Tecla()
        Me.btX = New Tecla.Tecla()
        Me.btZ = New Tecla.Tecla()
        Me.btShift = New Tecla.Tecla()
        Me.btNn = New Tecla.Tecla()
        Me.btTilde = New Tecla.Tecla()
        Me.btL = New Tecla.Tecla()
        Me.btK = New Tecla.Tecla()
        Me.btJ = New Tecla.Tecla()
        Me.btH = New Tecla.Tecla()
        Me.btG = New Tecla.Tecla()
        Me.btF = New Tecla.Tecla()
        Me.btD = New Tecla.Tecla()
        Me.btS = New Tecla.Tecla()
        Me.btA = New Tecla.Tecla()
        Me.btEnter = New Tecla.Tecla()
        Me.btCc = New Tecla.Tecla()
        Me.btP = New Tecla.Tecla()
        Me.btO = New Tecla.Tecla()
        Me.btI = New Tecla.Tecla()
        Me.btU = New Tecla.Tecla()
        Me.btY = New Tecla.Tecla()
        Me.btT = New Tecla.Tecla()
        Me.btR = New Tecla.Tecla()
        Me.btE = New Tecla.Tecla()
        Me.btW = New Tecla.Tecla()
        Me.btQ = New Tecla.Tecla()
        Me.btBorrar = New Tecla.Tecla()
        Me.bt0 = New Tecla.Tecla()
        Me.bt9 = New Tecla.Tecla()
        Me.bt8 = New Tecla.Tecla()
        Me.bt7 = New Tecla.Tecla()
        Me.bt6 = New Tecla.Tecla()
        Me.bt5 = New Tecla.Tecla()
        Me.bt4 = New Tecla.Tecla()
        Me.bt3 = New Tecla.Tecla()
        Me.bt2 = New Tecla.Tecla()
        Me.bt1 = New Tecla.Tecla()
        Me.btMinimizar = New Tecla.Tecla()
        Me.btMaximizar = New Tecla.Tecla()
        Me.pnButtonContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnButtonContainer
        '
        Me.pnButtonContainer.Controls.Add(Me.btMaximizar)
        Me.pnButtonContainer.Controls.Add(Me.btMinimizar)
        Me.pnButtonContainer.Controls.Add(Me.btEspacio)
        Me.pnButtonContainer.Controls.Add(Me.btComa)
        Me.pnButtonContainer.Controls.Add(Me.btGuion)
        Me.pnButtonContainer.Controls.Add(Me.btPunto)
        Me.pnButtonContainer.Controls.Add(Me.btM)
        Me.pnButtonContainer.Controls.Add(Me.btN)
        Me.pnButtonContainer.Controls.Add(Me.btB)
        Me.pnButtonContainer.Controls.Add(Me.btV)
        Me.pnButtonContainer.Controls.Add(Me.btC)
        Me.pnButtonContainer.Controls.Add(Me.btX)
        Me.pnButtonContainer.Controls.Add(Me.btZ)
        Me.pnButtonContainer.Controls.Add(Me.btShift)
        Me.pnButtonContainer.Controls.Add(Me.btNn)
        Me.pnButtonContainer.Controls.Add(Me.btTilde)
        Me.pnButtonContainer.Controls.Add(Me.btL)
        Me.pnButtonContainer.Controls.Add(Me.btK)
        Me.pnButtonContainer.Controls.Add(Me.btJ)
        Me.pnButtonContainer.Controls.Add(Me.btH)
        Me.pnButtonContainer.Controls.Add(Me.btG)
        Me.pnButtonContainer.Controls.Add(Me.btF)
        Me.pnButtonContainer.Controls.Add(Me.btD)
        Me.pnButtonContainer.Controls.Add(Me.btS)
        Me.pnButtonContainer.Controls.Add(Me.btA)
        Me.pnButtonContainer.Controls.Add(Me.btEnter)
        Me.pnButtonContainer.Controls.Add(Me.btCc)
        Me.pnButtonContainer.Controls.Add(Me.btP)
        Me.pnButtonContainer.Controls.Add(Me.btO)
        Me.pnButtonContainer.Controls.Add(Me.btI)
        Me.pnButtonContainer.Controls.Add(Me.btU)
        Me.pnButtonContainer.Controls.Add(Me.btY)
        Me.pnButtonContainer.Controls.Add(Me.btT)
        Me.pnButtonContainer.Controls.Add(Me.btR)
        Me.pnButtonContainer.Controls.Add(Me.btE)
        Me.pnButtonContainer.Controls.Add(Me.btW)
        Me.pnButtonContainer.Controls.Add(Me.btQ)
        Me.pnButtonContainer.Controls.Add(Me.btBorrar)
        Me.pnButtonContainer.Controls.Add(Me.bt0)
        Me.pnButtonContainer.Controls.Add(Me.bt9)
        Me.pnButtonContainer.Controls.Add(Me.bt8)
        Me.pnButtonContainer.Controls.Add(Me.bt7)
        Me.pnButtonContainer.Controls.Add(Me.bt6)
        Me.pnButtonContainer.Controls.Add(Me.bt5)
        Me.pnButtonContainer.Controls.Add(Me.bt4)
        Me.pnButtonContainer.Controls.Add(Me.bt3)
        Me.pnButtonContainer.Controls.Add(Me.bt2)
        Me.pnButtonContainer.Controls.Add(Me.bt1)
        Me.pnButtonContainer.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.pnButtonContainer.Location = New System.Drawing.Point(0, 0)
        Me.pnButtonContainer.Name = "pnButtonContainer"
        Me.pnButtonContainer.Size = New System.Drawing.Size(1008, 246)
        Me.pnButtonContainer.TabIndex = 0
        '
        'btEspacio
        '
        Me.btEspacio.Location = New System.Drawing.Point(171, 199)
        Me.btEspacio.Name = "btEspacio"
        Me.btEspacio.Size = New System.Drawing.Size(834, 43)
        Me.btEspacio.TabIndex = 46
        Me.btEspacio.Texto = ""
        '
        'btComa
        '
        Me.btComa.Location = New System.Drawing.Point(759, 150)
        Me.btComa.Name = "btComa"
        Me.btComa.Size = New System.Drawing.Size(78, 43)
        Me.btComa.TabIndex = 45
        Me.btComa.Texto = ""
        '
        'btGuion
        '
        Me.btGuion.Location = New System.Drawing.Point(927, 150)
        Me.btGuion.Name = "btGuion"
        Me.btGuion.Size = New System.Drawing.Size(78, 43)
        Me.btGuion.TabIndex = 44
        Me.btGuion.Texto = ""
        '
        'btPunto
        '
        Me.btPunto.Location = New System.Drawing.Point(843, 150)
        Me.btPunto.Name = "btPunto"
        Me.btPunto.Size = New System.Drawing.Size(78, 43)
        Me.btPunto.TabIndex = 43
        Me.btPunto.Texto = ""
        '
        'btM
        '
        Me.btM.Location = New System.Drawing.Point(675, 150)
        Me.btM.Name = "btM"
        Me.btM.Size = New System.Drawing.Size(78, 43)
        Me.btM.TabIndex = 42
        Me.btM.Texto = ""
        '
        'btN
        '
        Me.btN.Location = New System.Drawing.Point(591, 150)
        Me.btN.Name = "btN"
        Me.btN.Size = New System.Drawing.Size(78, 43)
        Me.btN.TabIndex = 41
        Me.btN.Texto = ""
        '
        'btB
        '
        Me.btB.Location = New System.Drawing.Point(507, 150)
        Me.btB.Name = "btB"
        Me.btB.Size = New System.Drawing.Size(78, 43)
        Me.btB.TabIndex = 40
        Me.btB.Texto = ""
        '
        'btV
        '
        Me.btV.Location = New System.Drawing.Point(423, 150)
        Me.btV.Name = "btV"
        Me.btV.Size = New System.Drawing.Size(78, 43)
        Me.btV.TabIndex = 39
        Me.btV.Texto = ""
        '
        'btC
        '
        Me.btC.Location = New System.Drawing.Point(339, 150)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(78, 43)
        Me.btC.TabIndex = 38
        Me.btC.Texto = ""
        '
        'btX
        '
        Me.btX.Location = New System.Drawing.Point(255, 150)
        Me.btX.Name = "btX"
        Me.btX.Size = New System.Drawing.Size(78, 43)
        Me.btX.TabIndex = 37
        Me.btX.Texto = ""
        '
        'btZ
        '
        Me.btZ.Location = New System.Drawing.Point(171, 150)
        Me.btZ.Name = "btZ"
        Me.btZ.Size = New System.Drawing.Size(78, 43)
        Me.btZ.TabIndex = 36
        Me.btZ.Texto = ""
        '
        'btShift
        '
        Me.btShift.Location = New System.Drawing.Point(3, 150)
        Me.btShift.Name = "btShift"
        Me.btShift.Size = New System.Drawing.Size(162, 43)
        Me.btShift.TabIndex = 34
        Me.btShift.Texto = ""
        '
        'btNn
        '
        Me.btNn.Location = New System.Drawing.Point(759, 101)
        Me.btNn.Name = "btNn"
        Me.btNn.Size = New System.Drawing.Size(78, 43)
        Me.btNn.TabIndex = 33
        Me.btNn.Texto = ""
        '
        'btTilde
        '
        Me.btTilde.Location = New System.Drawing.Point(843, 101)
        Me.btTilde.Name = "btTilde"
        Me.btTilde.Size = New System.Drawing.Size(78, 43)
        Me.btTilde.TabIndex = 32
        Me.btTilde.Texto = ""
        '
        'btL
        '
        Me.btL.Location = New System.Drawing.Point(675, 101)
        Me.btL.Name = "btL"
        Me.btL.Size = New System.Drawing.Size(78, 43)
        Me.btL.TabIndex = 31
        Me.btL.Texto = ""
        '
        'btK
        '
        Me.btK.Location = New System.Drawing.Point(591, 101)
        Me.btK.Name = "btK"
        Me.btK.Size = New System.Drawing.Size(78, 43)
        Me.btK.TabIndex = 30
        Me.btK.Texto = ""
        '
        'btJ
        '
        Me.btJ.Location = New System.Drawing.Point(507, 101)
        Me.btJ.Name = "btJ"
        Me.btJ.Size = New System.Drawing.Size(78, 43)
        Me.btJ.TabIndex = 29
        Me.btJ.Texto = ""
        '
        'btH
        '
        Me.btH.Location = New System.Drawing.Point(423, 101)
        Me.btH.Name = "btH"
        Me.btH.Size = New System.Drawing.Size(78, 43)
        Me.btH.TabIndex = 28
        Me.btH.Texto = ""
        '
        'btG
        '
        Me.btG.Location = New System.Drawing.Point(339, 101)
        Me.btG.Name = "btG"
        Me.btG.Size = New System.Drawing.Size(78, 43)
        Me.btG.TabIndex = 27
        Me.btG.Texto = ""
        '
        'btF
        '
        Me.btF.Location = New System.Drawing.Point(255, 101)
        Me.btF.Name = "btF"
        Me.btF.Size = New System.Drawing.Size(78, 43)
        Me.btF.TabIndex = 26
        Me.btF.Texto = ""
        '
        'btD
        '
        Me.btD.Location = New System.Drawing.Point(171, 101)
        Me.btD.Name = "btD"
        Me.btD.Size = New System.Drawing.Size(78, 43)
        Me.btD.TabIndex = 25
        Me.btD.Texto = ""
        '
        'btS
        '
        Me.btS.Location = New System.Drawing.Point(87, 101)
        Me.btS.Name = "btS"
        Me.btS.Size = New System.Drawing.Size(78, 43)
        Me.btS.TabIndex = 24
        Me.btS.Texto = ""
        '
        'btA
        '
        Me.btA.Location = New System.Drawing.Point(3, 101)
        Me.btA.Name = "btA"
        Me.btA.Size = New System.Drawing.Size(78, 43)
        Me.btA.TabIndex = 23
        Me.btA.Texto = ""
        '
        'btEnter
        '
        Me.btEnter.Location = New System.Drawing.Point(927, 52)
        Me.btEnter.Name = "btEnter"
        Me.btEnter.Size = New System.Drawing.Size(78, 92)
        Me.btEnter.TabIndex = 22
        Me.btEnter.Texto = ""
        '
        'btCc
        '
        Me.btCc.Location = New System.Drawing.Point(843, 52)
        Me.btCc.Name = "btCc"
        Me.btCc.Size = New System.Drawing.Size(78, 43)
        Me.btCc.TabIndex = 21
        Me.btCc.Texto = ""
        '
        'btP
        '
        Me.btP.Location = New System.Drawing.Point(759, 52)
        Me.btP.Name = "btP"
        Me.btP.Size = New System.Drawing.Size(78, 43)
        Me.btP.TabIndex = 20
        Me.btP.Texto = ""
        '
        'btO
        '
        Me.btO.Location = New System.Drawing.Point(675, 52)
        Me.btO.Name = "btO"
        Me.btO.Size = New System.Drawing.Size(78, 43)
        Me.btO.TabIndex = 19
        Me.btO.Texto = ""
        '
        'btI
        '
        Me.btI.Location = New System.Drawing.Point(591, 52)
        Me.btI.Name = "btI"
        Me.btI.Size = New System.Drawing.Size(78, 43)
        Me.btI.TabIndex = 18
        Me.btI.Texto = ""
        '
        'btU
        '
        Me.btU.Location = New System.Drawing.Point(507, 52)
        Me.btU.Name = "btU"
        Me.btU.Size = New System.Drawing.Size(78, 43)
        Me.btU.TabIndex = 17
        Me.btU.Texto = ""
        '
        'btY
        '
        Me.btY.Location = New System.Drawing.Point(423, 52)
        Me.btY.Name = "btY"
        Me.btY.Size = New System.Drawing.Size(78, 43)
        Me.btY.TabIndex = 16
        Me.btY.Texto = ""
        '
        'btT
        '
        Me.btT.Location = New System.Drawing.Point(339, 52)
        Me.btT.Name = "btT"
        Me.btT.Size = New System.Drawing.Size(78, 43)
        Me.btT.TabIndex = 15
        Me.btT.Texto = ""
        '
        'btR
        '
        Me.btR.Location = New System.Drawing.Point(255, 52)
        Me.btR.Name = "btR"
        Me.btR.Size = New System.Drawing.Size(78, 43)
        Me.btR.TabIndex = 14
        Me.btR.Texto = ""
        '
        'btE
        '
        Me.btE.Location = New System.Drawing.Point(171, 52)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(78, 43)
        Me.btE.TabIndex = 13
        Me.btE.Texto = ""
        '
        'btW
        '
        Me.btW.Location = New System.Drawing.Point(87, 52)
        Me.btW.Name = "btW"
        Me.btW.Size = New System.Drawing.Size(78, 43)
        Me.btW.TabIndex = 12
        Me.btW.Texto = ""
        '
        'btQ
        '
        Me.btQ.Location = New System.Drawing.Point(3, 52)
        Me.btQ.Name = "btQ"
        Me.btQ.Size = New System.Drawing.Size(78, 43)
        Me.btQ.TabIndex = 11
        Me.btQ.Texto = ""
        '
        'btBorrar
        '
        Me.btBorrar.Location = New System.Drawing.Point(843, 3)
        Me.btBorrar.Name = "btBorrar"
        Me.btBorrar.Size = New System.Drawing.Size(162, 43)
        Me.btBorrar.TabIndex = 10
        Me.btBorrar.Texto = ""
        '
        'bt0
        '
        Me.bt0.Location = New System.Drawing.Point(759, 3)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(78, 43)
        Me.bt0.TabIndex = 9
        Me.bt0.Texto = ""
        '
        'bt9
        '
        Me.bt9.Location = New System.Drawing.Point(675, 3)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(78, 43)
        Me.bt9.TabIndex = 8
        Me.bt9.Texto = ""
        '
        'bt8
        '
        Me.bt8.Location = New System.Drawing.Point(591, 3)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(78, 43)
        Me.bt8.TabIndex = 7
        Me.bt8.Texto = ""
        '
        'bt7
        '
        Me.bt7.Location = New System.Drawing.Point(507, 3)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(78, 43)
        Me.bt7.TabIndex = 6
        Me.bt7.Texto = ""
        '
        'bt6
        '
        Me.bt6.Location = New System.Drawing.Point(423, 3)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(78, 43)
        Me.bt6.TabIndex = 5
        Me.bt6.Texto = ""
        '
        'bt5
        '
        Me.bt5.Location = New System.Drawing.Point(339, 3)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(78, 43)
        Me.bt5.TabIndex = 4
        Me.bt5.Texto = ""
        '
        'bt4
        '
        Me.bt4.Location = New System.Drawing.Point(255, 3)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(78, 43)
        Me.bt4.TabIndex = 3
        Me.bt4.Texto = ""
        '
        'bt3
        '
        Me.bt3.Location = New System.Drawing.Point(171, 3)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(78, 43)
        Me.bt3.TabIndex = 2
        Me.bt3.Texto = ""
        '
        'bt2
        '
        Me.bt2.Location = New System.Drawing.Point(87, 3)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(78, 43)
        Me.bt2.TabIndex = 1
        Me.bt2.Texto = ""
        '
        'bt1
        '
        Me.bt1.Location = New System.Drawing.Point(3, 3)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(78, 43)
        Me.bt1.TabIndex = 0
        Me.bt1.Texto = ""
        '
        'btMinimizar
        '
        Me.btMinimizar.Location = New System.Drawing.Point(3, 199)
        Me.btMinimizar.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.btMinimizar.Name = "btMinimizar"
        Me.btMinimizar.Size = New System.Drawing.Size(162, 43)
        Me.btMinimizar.TabIndex = 47
        Me.btMinimizar.Texto = ""
        '
        'btMaximizar
        '
        Me.btMaximizar.Location = New System.Drawing.Point(3, 3)
        Me.btMaximizar.Margin = New System.Windows.Forms.Padding(11, 12, 11, 12)
        Me.btMaximizar.Name = "btMaximizar"
        Me.btMaximizar.Size = New System.Drawing.Size(1002, 43)
        Me.btMaximizar.TabIndex = 48
        Me.btMaximizar.Texto = ""
        Me.btMaximizar.Visible = False
        '
        'Teclado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.Controls.Add(Me.pnButtonContainer)
        Me.Name = "Teclado"
        Me.Size = New System.Drawing.Size(1008, 246)
        Me.pnButtonContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnButtonContainer As System.Windows.Forms.Panel
    Friend WithEvents bt1 As Tecla.Tecla
    Friend WithEvents btEspacio As Tecla.Tecla
    Friend WithEvents btComa As Tecla.Tecla
    Friend WithEvents btGuion As Tecla.Tecla
    Friend WithEvents btPunto As Tecla.Tecla
    Friend WithEvents btM As Tecla.Tecla
    Friend WithEvents btN As Tecla.Tecla
    Friend WithEvents btB As Tecla.Tecla
    Friend WithEvents btV As Tecla.Tecla
    Friend WithEvents btC As Tecla.Tecla
    Friend WithEvents btX As Tecla.Tecla
    Friend WithEvents btZ As Tecla.Tecla
    Friend WithEvents btShift As Tecla.Tecla
    Friend WithEvents btNn As Tecla.Tecla
    Friend WithEvents btTilde As Tecla.Tecla
    Friend WithEvents btL As Tecla.Tecla
    Friend WithEvents btK As Tecla.Tecla
    Friend WithEvents btJ As Tecla.Tecla
    Friend WithEvents btH As Tecla.Tecla
    Friend WithEvents btG As Tecla.Tecla
    Friend WithEvents btF As Tecla.Tecla
    Friend WithEvents btD As Tecla.Tecla
    Friend WithEvents btS As Tecla.Tecla
    Friend WithEvents btA As Tecla.Tecla
    Friend WithEvents btEnter As Tecla.Tecla
    Friend WithEvents btCc As Tecla.Tecla
    Friend WithEvents btP As Tecla.Tecla
    Friend WithEvents btO As Tecla.Tecla
    Friend WithEvents btI As Tecla.Tecla
    Friend WithEvents btU As Tecla.Tecla
    Friend WithEvents btY As Tecla.Tecla
    Friend WithEvents btT As Tecla.Tecla
    Friend WithEvents btR As Tecla.Tecla
    Friend WithEvents btE As Tecla.Tecla
    Friend WithEvents btW As Tecla.Tecla
    Friend WithEvents btQ As Tecla.Tecla
    Friend WithEvents btBorrar As Tecla.Tecla
    Friend WithEvents bt0 As Tecla.Tecla
    Friend WithEvents bt9 As Tecla.Tecla
    Friend WithEvents bt8 As Tecla.Tecla
    Friend WithEvents bt7 As Tecla.Tecla
    Friend WithEvents bt6 As Tecla.Tecla
    Friend WithEvents bt5 As Tecla.Tecla
    Friend WithEvents bt4 As Tecla.Tecla
    Friend WithEvents bt3 As Tecla.Tecla
    Friend WithEvents bt2 As Tecla.Tecla
    Friend WithEvents btMaximizar As Tecla.Tecla
    Friend WithEvents btMinimizar As Tecla.Tecla

End Class
