<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rondenvolumen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label358 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label359 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label370 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label374 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label383 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label389 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.Label394 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label395 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label396 = New System.Windows.Forms.Label
        Me.Label397 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label398 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label399 = New System.Windows.Forms.Label
        Me.Label400 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label402 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label403 = New System.Windows.Forms.Label
        Me.Label404 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Label414 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label415 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label418 = New System.Windows.Forms.Label
        Me.Label419 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label420 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label423 = New System.Windows.Forms.Label
        Me.Label424 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label425 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label426 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label427 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label431 = New System.Windows.Forms.Label
        Me.Label432 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label433 = New System.Windows.Forms.Label
        Me.Label434 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label435 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label436 = New System.Windows.Forms.Label
        Me.Label437 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label438 = New System.Windows.Forms.Label
        Me.Label439 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label440 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Label444 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label445 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label446 = New System.Windows.Forms.Label
        Me.Label447 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label448 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label449 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label450 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label451 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label452 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label453 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label454 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label455 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label456 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label457 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label458 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label459 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label460 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label461 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label462 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label463 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label464 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label465 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label466 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label467 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label468 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label469 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label470 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label471 = New System.Windows.Forms.Label
        Me.Label472 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label473 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label474 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label475 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label476 = New System.Windows.Forms.Label
        Me.Label477 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label478 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label479 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label480 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label481 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label484 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label485 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label486 = New System.Windows.Forms.Label
        Me.Label487 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label488 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label489 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label491 = New System.Windows.Forms.Label
        Me.Label492 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label493 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label494 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label495 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label496 = New System.Windows.Forms.Label
        Me.Label497 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label498 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label499 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label500 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label503 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label128 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label510 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label511 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label512 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label513 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label514 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label515 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label516 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label517 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label518 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label519 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label520 = New System.Windows.Forms.Label
        Me.Label521 = New System.Windows.Forms.Label
        Me.Label522 = New System.Windows.Forms.Label
        Me.Label523 = New System.Windows.Forms.Label
        Me.Label524 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label525 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label526 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label527 = New System.Windows.Forms.Label
        Me.Label528 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label530 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label531 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label532 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label533 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label534 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label535 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label536 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label537 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label538 = New System.Windows.Forms.Label
        Me.Label539 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label540 = New System.Windows.Forms.Label
        Me.Label541 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label542 = New System.Windows.Forms.Label
        Me.Label543 = New System.Windows.Forms.Label
        Me.Label544 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label545 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label546 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label547 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label548 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label549 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label550 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Startseite"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(101, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Metalldrücken"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(211, 10)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(137, 23)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "Fläche einer Ronde"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(354, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "schliessen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(10, 45)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(112, 20)
        Me.Label358.Text = "Rondengrundkreis"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(128, 45)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(169, 23)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "Fläche Rondengrundkreis"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(10, 72)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(27, 20)
        Me.Label359.Text = "d ="
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(43, 72)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(64, 20)
        Me.TextBox10.TabIndex = 7
        Me.TextBox10.Text = "1"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(113, 72)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(24, 20)
        Me.Label360.Text = "mm"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(10, 99)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(92, 20)
        Me.Label361.Text = "spez. Gewicht"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(108, 99)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(64, 20)
        Me.TextBox27.TabIndex = 10
        Me.TextBox27.Text = "1"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(178, 99)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(40, 20)
        Me.Label362.Text = "g/cm³"
        '
        'Label351
        '
        Me.Label351.Location = New System.Drawing.Point(224, 99)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(64, 20)
        Me.Label351.Text = "leer"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(10, 126)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(27, 20)
        Me.Label363.Text = "A ="
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(43, 126)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 20)
        Me.Label49.Text = "berechnet"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(113, 126)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(27, 20)
        Me.Label364.Text = "mm²"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(146, 126)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 20)
        Me.Label52.Text = "leer"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(216, 126)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(27, 20)
        Me.Label365.Text = "cm²"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(10, 153)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(27, 20)
        Me.Label366.Text = "G ="
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(43, 153)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(64, 20)
        Me.Label264.Text = "leer"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(113, 153)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(24, 20)
        Me.Label367.Text = "mg"
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(143, 153)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(64, 20)
        Me.Label267.Text = "leer"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(213, 153)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(24, 20)
        Me.Label368.Text = "g"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(345, 45)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(60, 20)
        Me.Label369.Text = "Zylinder"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(411, 45)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(117, 23)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "Fläche Zylinder"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(345, 72)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(27, 20)
        Me.Label370.Text = "h ="
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(378, 72)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(64, 20)
        Me.TextBox4.TabIndex = 26
        Me.TextBox4.Text = "1"
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(448, 72)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(24, 20)
        Me.Label371.Text = "mm"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(345, 99)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(27, 20)
        Me.Label372.Text = "d ="
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(378, 99)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(64, 20)
        Me.TextBox5.TabIndex = 29
        Me.TextBox5.Text = "1"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(448, 99)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(24, 20)
        Me.Label373.Text = "mm"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(345, 126)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(92, 20)
        Me.Label374.Text = "spez. Gewicht"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(443, 126)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(64, 20)
        Me.TextBox29.TabIndex = 32
        Me.TextBox29.Text = "1"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(513, 126)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(40, 20)
        Me.Label375.Text = "g/cm³"
        '
        'Label352
        '
        Me.Label352.Location = New System.Drawing.Point(559, 126)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(64, 20)
        Me.Label352.Text = "leer"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(345, 153)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(27, 20)
        Me.Label376.Text = "A ="
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(378, 153)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 20)
        Me.Label25.Text = "leer"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(448, 153)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(27, 20)
        Me.Label377.Text = "mm²"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(481, 153)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 20)
        Me.Label28.Text = "leer"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(551, 153)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(27, 20)
        Me.Label378.Text = "cm²"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(345, 180)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(27, 20)
        Me.Label379.Text = "G ="
        '
        'Label318
        '
        Me.Label318.Location = New System.Drawing.Point(378, 180)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(64, 20)
        Me.Label318.Text = "leer"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(448, 180)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(24, 20)
        Me.Label380.Text = "mg"
        '
        'Label319
        '
        Me.Label319.Location = New System.Drawing.Point(478, 180)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(64, 20)
        Me.Label319.Text = "leer"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(548, 180)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(24, 20)
        Me.Label381.Text = "g"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(680, 45)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(40, 20)
        Me.Label382.Text = "Kegel"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(726, 45)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 23)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Fläche Kegelspitze"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(680, 72)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(27, 20)
        Me.Label383.Text = "h ="
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(713, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 48
        Me.TextBox1.Text = "1"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(783, 72)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(24, 20)
        Me.Label384.Text = "mm"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(680, 99)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(27, 20)
        Me.Label385.Text = "l ="
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(713, 99)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2.TabIndex = 51
        Me.TextBox2.Text = "berechnet"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(783, 99)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(24, 20)
        Me.Label386.Text = "mm"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(680, 126)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(27, 20)
        Me.Label387.Text = "d ="
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(713, 126)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.TabIndex = 54
        Me.TextBox3.Text = "1"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(783, 126)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(24, 20)
        Me.Label388.Text = "mm"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(680, 153)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(92, 20)
        Me.Label389.Text = "spez. Gewicht"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(778, 153)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(64, 20)
        Me.TextBox30.TabIndex = 57
        Me.TextBox30.Text = "1"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(848, 153)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(40, 20)
        Me.Label390.Text = "g/cm³"
        '
        'Label353
        '
        Me.Label353.Location = New System.Drawing.Point(894, 153)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(64, 20)
        Me.Label353.Text = "leer"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(680, 180)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(27, 20)
        Me.Label391.Text = "A ="
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(713, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 20)
        Me.Label13.Text = "leer"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(783, 180)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(27, 20)
        Me.Label392.Text = "mm²"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(816, 180)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 20)
        Me.Label16.Text = "leer"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(886, 180)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(27, 20)
        Me.Label393.Text = "cm²"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(680, 207)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(27, 20)
        Me.Label394.Text = "G ="
        '
        'Label326
        '
        Me.Label326.Location = New System.Drawing.Point(713, 207)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(64, 20)
        Me.Label326.Text = "leer"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(783, 207)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(24, 20)
        Me.Label395.Text = "mg"
        '
        'Label327
        '
        Me.Label327.Location = New System.Drawing.Point(813, 207)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(64, 20)
        Me.Label327.Text = "leer"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(883, 207)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(24, 20)
        Me.Label396.Text = "g"
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(1015, 45)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(79, 20)
        Me.Label397.Text = "Kegelstumpf"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1100, 45)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(137, 23)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Fläche Kegelstumpf"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(1015, 72)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(27, 20)
        Me.Label398.Text = "h ="
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(1048, 72)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(64, 20)
        Me.TextBox6.TabIndex = 73
        Me.TextBox6.Text = "1"
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(1118, 72)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(24, 20)
        Me.Label399.Text = "mm"
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(1015, 99)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(27, 20)
        Me.Label400.Text = "l ="
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(1048, 99)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(64, 20)
        Me.TextBox7.TabIndex = 76
        Me.TextBox7.Text = "berechnet"
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(1118, 99)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(24, 20)
        Me.Label401.Text = "mm"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(1015, 126)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(27, 20)
        Me.Label402.Text = "d ="
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(1048, 126)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(64, 20)
        Me.TextBox8.TabIndex = 79
        Me.TextBox8.Text = "1"
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(1118, 126)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(24, 20)
        Me.Label403.Text = "mm"
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(1015, 153)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(27, 20)
        Me.Label404.Text = "D ="
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(1048, 153)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(64, 20)
        Me.TextBox9.TabIndex = 82
        Me.TextBox9.Text = "1"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(1118, 153)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(24, 20)
        Me.Label405.Text = "mm"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(1015, 180)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(92, 20)
        Me.Label406.Text = "spez. Gewicht"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(1113, 180)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(64, 20)
        Me.TextBox31.TabIndex = 85
        Me.TextBox31.Text = "1"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(1183, 180)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(40, 20)
        Me.Label407.Text = "g/cm³"
        '
        'Label354
        '
        Me.Label354.Location = New System.Drawing.Point(1229, 180)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(64, 20)
        Me.Label354.Text = "leer"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(1015, 207)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(27, 20)
        Me.Label408.Text = "A ="
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(1048, 207)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 20)
        Me.Label40.Text = "leer"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(1118, 207)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(27, 20)
        Me.Label409.Text = "mm²"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(1151, 207)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 20)
        Me.Label43.Text = "leer"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(1221, 207)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(27, 20)
        Me.Label410.Text = "cm²"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(1015, 234)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(27, 20)
        Me.Label411.Text = "G ="
        '
        'Label334
        '
        Me.Label334.Location = New System.Drawing.Point(1048, 234)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(64, 20)
        Me.Label334.Text = "leer"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(1118, 234)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(24, 20)
        Me.Label412.Text = "mg"
        '
        'Label335
        '
        Me.Label335.Location = New System.Drawing.Point(1148, 234)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(64, 20)
        Me.Label335.Text = "leer"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(1218, 234)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(24, 20)
        Me.Label413.Text = "g"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(10, 276)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(40, 20)
        Me.Label414.Text = "Kugel"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(56, 276)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(98, 23)
        Me.Button13.TabIndex = 99
        Me.Button13.Text = "Fläche Kugel"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(10, 303)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(27, 20)
        Me.Label415.Text = "d ="
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(43, 303)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(64, 20)
        Me.TextBox22.TabIndex = 101
        Me.TextBox22.Text = "1"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(113, 303)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(24, 20)
        Me.Label416.Text = "mm"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(10, 330)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(27, 20)
        Me.Label417.Text = "A ="
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(43, 330)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(64, 20)
        Me.Label159.Text = "leer"
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(113, 330)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(27, 20)
        Me.Label418.Text = "mm²"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(345, 276)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(99, 20)
        Me.Label419.Text = "Kugelabschnitt"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(450, 276)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(156, 23)
        Me.Button14.TabIndex = 107
        Me.Button14.Text = "Fläche Kugelabschnitt"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(345, 303)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(27, 20)
        Me.Label420.Text = "h ="
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(378, 303)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(64, 20)
        Me.TextBox23.TabIndex = 109
        Me.TextBox23.Text = "1"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(448, 303)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(24, 20)
        Me.Label421.Text = "mm"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(345, 330)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(27, 20)
        Me.Label422.Text = "R ="
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(378, 330)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(64, 20)
        Me.TextBox24.TabIndex = 112
        Me.TextBox24.Text = "1"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(448, 330)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(24, 20)
        Me.Label423.Text = "mm"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(345, 357)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(92, 20)
        Me.Label424.Text = "spez. Gewicht"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(443, 357)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(64, 20)
        Me.TextBox32.TabIndex = 115
        Me.TextBox32.Text = "1"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(513, 357)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(40, 20)
        Me.Label425.Text = "g/cm³"
        '
        'Label356
        '
        Me.Label356.Location = New System.Drawing.Point(559, 357)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(64, 20)
        Me.Label356.Text = "leer"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(345, 384)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(27, 20)
        Me.Label426.Text = "A ="
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(378, 384)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 20)
        Me.Label162.Text = "leer"
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(448, 384)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(27, 20)
        Me.Label427.Text = "mm²"
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(481, 384)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(64, 20)
        Me.Label165.Text = "leer"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(551, 384)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(27, 20)
        Me.Label428.Text = "cm²"
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(345, 411)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(27, 20)
        Me.Label429.Text = "G ="
        '
        'Label346
        '
        Me.Label346.Location = New System.Drawing.Point(378, 411)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(64, 20)
        Me.Label346.Text = "leer"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(448, 411)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(24, 20)
        Me.Label430.Text = "mg"
        '
        'Label347
        '
        Me.Label347.Location = New System.Drawing.Point(478, 411)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(64, 20)
        Me.Label347.Text = "leer"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(548, 411)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(24, 20)
        Me.Label431.Text = "g"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(345, 438)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(34, 20)
        Me.Label432.Text = "R1 ="
        '
        'Label168
        '
        Me.Label168.Enabled = False
        Me.Label168.Location = New System.Drawing.Point(385, 438)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(64, 20)
        Me.Label168.Text = "berechnet"
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(455, 438)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(24, 20)
        Me.Label433.Text = "mm"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(680, 276)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(34, 20)
        Me.Label434.Text = "Ring"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(720, 276)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(91, 23)
        Me.Button18.TabIndex = 132
        Me.Button18.Text = "Fläche Ring"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(680, 303)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(27, 20)
        Me.Label435.Text = "D ="
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(713, 303)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(64, 20)
        Me.TextBox20.TabIndex = 134
        Me.TextBox20.Text = "1"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(783, 303)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(24, 20)
        Me.Label436.Text = "mm"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(680, 330)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(27, 20)
        Me.Label437.Text = "d ="
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(713, 330)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(64, 20)
        Me.TextBox21.TabIndex = 137
        Me.TextBox21.Text = "1"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(783, 330)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(24, 20)
        Me.Label438.Text = "mm"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(680, 357)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(27, 20)
        Me.Label439.Text = "s ="
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(713, 357)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(64, 20)
        Me.TextBox28.TabIndex = 140
        Me.TextBox28.Text = "1"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(783, 357)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(24, 20)
        Me.Label440.Text = "mm"
        '
        'Label355
        '
        Me.Label355.Location = New System.Drawing.Point(813, 357)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(64, 20)
        Me.Label355.Text = "leer"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(680, 384)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(27, 20)
        Me.Label441.Text = "A ="
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(713, 384)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(64, 20)
        Me.Label141.Text = "berechnet"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(783, 384)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(27, 20)
        Me.Label442.Text = "mm²"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(816, 384)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(64, 20)
        Me.Label142.Text = "leer"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(886, 384)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(27, 20)
        Me.Label443.Text = "cm²"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(680, 411)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(27, 20)
        Me.Label444.Text = "V ="
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(713, 411)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(64, 20)
        Me.Label147.Text = "leer"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(783, 411)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(27, 20)
        Me.Label445.Text = "mm³"
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(816, 411)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(64, 20)
        Me.Label148.Text = "leer"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(886, 411)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(27, 20)
        Me.Label446.Text = "cm³"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(680, 438)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(47, 20)
        Me.Label447.Text = "Wand ="
        '
        'Label307
        '
        Me.Label307.Location = New System.Drawing.Point(733, 438)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(64, 20)
        Me.Label307.Text = "leer"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(803, 438)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(24, 20)
        Me.Label448.Text = "mm"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(1015, 276)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 20)
        Me.Label83.Text = "Eingabenliste"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(1015, 303)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 20)
        Me.Label109.Text = "A"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(1085, 303)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(24, 20)
        Me.Label115.Text = "V"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(1015, 330)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(64, 20)
        Me.TextBox13.TabIndex = 159
        Me.TextBox13.Text = "0"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(1085, 330)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(27, 20)
        Me.Label449.Text = "cm²"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(1118, 330)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(64, 20)
        Me.TextBox34.TabIndex = 161
        Me.TextBox34.Text = "0"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(1188, 330)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(27, 20)
        Me.Label450.Text = "cm³"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(1015, 357)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(64, 20)
        Me.TextBox14.TabIndex = 163
        Me.TextBox14.Text = "0"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Location = New System.Drawing.Point(1085, 357)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(27, 20)
        Me.Label451.Text = "cm²"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(1118, 357)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(64, 20)
        Me.TextBox35.TabIndex = 165
        Me.TextBox35.Text = "0"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(1188, 357)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(27, 20)
        Me.Label452.Text = "cm³"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(1015, 384)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(64, 20)
        Me.TextBox15.TabIndex = 167
        Me.TextBox15.Text = "0"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(1085, 384)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(27, 20)
        Me.Label453.Text = "cm²"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(1118, 384)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(64, 20)
        Me.TextBox36.TabIndex = 169
        Me.TextBox36.Text = "0"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(1188, 384)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(27, 20)
        Me.Label454.Text = "cm³"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(1015, 411)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(64, 20)
        Me.TextBox16.TabIndex = 171
        Me.TextBox16.Text = "0"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(1085, 411)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(27, 20)
        Me.Label455.Text = "cm²"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(1118, 411)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(64, 20)
        Me.TextBox37.TabIndex = 173
        Me.TextBox37.Text = "0"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(1188, 411)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(27, 20)
        Me.Label456.Text = "cm³"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(1015, 438)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(64, 20)
        Me.TextBox18.TabIndex = 175
        Me.TextBox18.Text = "0"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(1085, 438)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(27, 20)
        Me.Label457.Text = "cm²"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(1118, 438)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(64, 20)
        Me.TextBox38.TabIndex = 177
        Me.TextBox38.Text = "0"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(1188, 438)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(27, 20)
        Me.Label458.Text = "cm³"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(1015, 465)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(64, 20)
        Me.TextBox19.TabIndex = 179
        Me.TextBox19.Text = "0"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(1085, 465)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(27, 20)
        Me.Label459.Text = "cm²"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(1118, 465)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(64, 20)
        Me.TextBox39.TabIndex = 181
        Me.TextBox39.Text = "0"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(1188, 465)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(27, 20)
        Me.Label460.Text = "cm³"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(1015, 492)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(64, 20)
        Me.TextBox33.TabIndex = 183
        Me.TextBox33.Text = "0"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(1085, 492)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(27, 20)
        Me.Label461.Text = "cm²"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(1118, 492)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 185
        Me.TextBox40.Text = "0"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(1188, 492)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(27, 20)
        Me.Label462.Text = "cm³"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(1015, 519)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(64, 20)
        Me.TextBox17.TabIndex = 187
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(1085, 519)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(27, 20)
        Me.Label463.Text = "cm²"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(1118, 519)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(64, 20)
        Me.TextBox41.TabIndex = 189
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(1188, 519)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(27, 20)
        Me.Label464.Text = "cm³"
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(1015, 546)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(64, 20)
        Me.Label116.Text = "0"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(1085, 546)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(27, 20)
        Me.Label465.Text = "mm²"
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(1118, 546)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(64, 20)
        Me.Label122.Text = "0"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Location = New System.Drawing.Point(1188, 546)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(27, 20)
        Me.Label466.Text = "cm³"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(10, 588)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(242, 20)
        Me.Label357.Text = "Summe der Einzelflächen und Gewichte"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(258, 588)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 23)
        Me.Button11.TabIndex = 196
        Me.Button11.Text = "Gesamtgewicht"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(10, 615)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(112, 20)
        Me.Label467.Text = "Rondengrundkreis"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(128, 615)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 20)
        Me.Label92.Text = "leer"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(198, 615)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(27, 20)
        Me.Label468.Text = "mm²"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(231, 615)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 20)
        Me.Label100.Text = "leer"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(301, 615)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(27, 20)
        Me.Label469.Text = "cm²"
        '
        'Label270
        '
        Me.Label270.Location = New System.Drawing.Point(334, 615)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(64, 20)
        Me.Label270.Text = "leer"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(404, 615)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(24, 20)
        Me.Label470.Text = "mg"
        '
        'Label271
        '
        Me.Label271.Location = New System.Drawing.Point(434, 615)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(64, 20)
        Me.Label271.Text = "leer"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(504, 615)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(24, 20)
        Me.Label471.Text = "g"
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(10, 642)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(60, 20)
        Me.Label472.Text = "Zylinder"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(76, 642)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 20)
        Me.Label93.Text = "leer"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(146, 642)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(27, 20)
        Me.Label473.Text = "mm²"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(179, 642)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(64, 20)
        Me.Label101.Text = "leer"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Location = New System.Drawing.Point(249, 642)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(27, 20)
        Me.Label474.Text = "cm²"
        '
        'Label275
        '
        Me.Label275.Location = New System.Drawing.Point(282, 642)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(64, 20)
        Me.Label275.Text = "leer"
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(352, 642)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(24, 20)
        Me.Label475.Text = "mg"
        '
        'Label276
        '
        Me.Label276.Location = New System.Drawing.Point(382, 642)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(64, 20)
        Me.Label276.Text = "leer"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Location = New System.Drawing.Point(452, 642)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(24, 20)
        Me.Label476.Text = "g"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Location = New System.Drawing.Point(10, 669)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(40, 20)
        Me.Label477.Text = "Kegel"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(56, 669)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 20)
        Me.Label94.Text = "leer"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(126, 669)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(27, 20)
        Me.Label478.Text = "mm²"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(159, 669)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(64, 20)
        Me.Label102.Text = "leer"
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(229, 669)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(27, 20)
        Me.Label479.Text = "cm²"
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(262, 669)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(64, 20)
        Me.Label280.Text = "leer"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(332, 669)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(24, 20)
        Me.Label480.Text = "mg"
        '
        'Label281
        '
        Me.Label281.Location = New System.Drawing.Point(362, 669)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(64, 20)
        Me.Label281.Text = "leer"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(432, 669)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(24, 20)
        Me.Label481.Text = "g"
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(10, 696)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(79, 20)
        Me.Label482.Text = "Kegelstumpf"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(95, 696)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(64, 20)
        Me.Label95.Text = "leer"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(165, 696)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(27, 20)
        Me.Label483.Text = "mm²"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(198, 696)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(64, 20)
        Me.Label103.Text = "leer"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(268, 696)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(27, 20)
        Me.Label484.Text = "cm²"
        '
        'Label285
        '
        Me.Label285.Location = New System.Drawing.Point(301, 696)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(64, 20)
        Me.Label285.Text = "leer"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(371, 696)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(24, 20)
        Me.Label485.Text = "mg"
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(401, 696)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(64, 20)
        Me.Label286.Text = "leer"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(471, 696)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(24, 20)
        Me.Label486.Text = "g"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(10, 723)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(99, 20)
        Me.Label487.Text = "Kugelabschnitt"
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(115, 723)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(64, 20)
        Me.Label171.Text = "leer"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(185, 723)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(27, 20)
        Me.Label488.Text = "mm²"
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(218, 723)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(64, 20)
        Me.Label173.Text = "leer"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(288, 723)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(27, 20)
        Me.Label489.Text = "cm²"
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(321, 723)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(64, 20)
        Me.Label290.Text = "leer"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(391, 723)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(24, 20)
        Me.Label490.Text = "mg"
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(421, 723)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(64, 20)
        Me.Label291.Text = "leer"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(491, 723)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(24, 20)
        Me.Label491.Text = "g"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(10, 750)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(34, 20)
        Me.Label492.Text = "Ring"
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(50, 750)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(64, 20)
        Me.Label297.Text = "leer"
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(120, 750)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(27, 20)
        Me.Label493.Text = "mm²"
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(153, 750)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(64, 20)
        Me.Label298.Text = "leer"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(223, 750)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(27, 20)
        Me.Label494.Text = "cm²"
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(256, 750)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(64, 20)
        Me.Label302.Text = "leer"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(326, 750)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(24, 20)
        Me.Label495.Text = "mg"
        '
        'Label303
        '
        Me.Label303.Location = New System.Drawing.Point(356, 750)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(64, 20)
        Me.Label303.Text = "leer"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(426, 750)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(24, 20)
        Me.Label496.Text = "g"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(10, 777)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(47, 20)
        Me.Label497.Text = "gesamt"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(63, 777)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 20)
        Me.Label119.Text = "leer"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(133, 777)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(27, 20)
        Me.Label498.Text = "mm²"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(166, 777)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(64, 20)
        Me.Label120.Text = "leer"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Location = New System.Drawing.Point(236, 777)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(27, 20)
        Me.Label499.Text = "cm²"
        '
        'Label311
        '
        Me.Label311.Location = New System.Drawing.Point(269, 777)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(64, 20)
        Me.Label311.Text = "leer"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Location = New System.Drawing.Point(339, 777)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(24, 20)
        Me.Label500.Text = "mg"
        '
        'Label312
        '
        Me.Label312.Location = New System.Drawing.Point(369, 777)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(64, 20)
        Me.Label312.Text = "leer"
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Location = New System.Drawing.Point(439, 777)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(24, 20)
        Me.Label501.Text = "g"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(700, 588)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(190, 20)
        Me.Label502.Text = "Durchmesser der Ronde zurück"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(700, 615)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 23)
        Me.Button8.TabIndex = 261
        Me.Button8.Text = "aus der Summe"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(810, 615)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(66, 20)
        Me.Label503.Text = "Übernahme"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(882, 615)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(64, 20)
        Me.TextBox44.TabIndex = 263
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(952, 615)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(64, 20)
        Me.TextBox45.TabIndex = 264
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(1022, 615)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(27, 20)
        Me.Label504.Text = "d ="
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(1055, 615)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 20)
        Me.Label69.Text = "leer"
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Location = New System.Drawing.Point(1125, 615)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(24, 20)
        Me.Label505.Text = "mm"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(1155, 615)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 20)
        Me.Label76.Text = "leer"
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(1225, 615)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(24, 20)
        Me.Label506.Text = "cm"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(700, 642)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(92, 20)
        Me.Label507.Text = "Gesamtgewicht"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(798, 642)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 20)
        Me.Label58.Text = "leer"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(868, 642)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(24, 20)
        Me.Label508.Text = "mg"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(898, 642)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 20)
        Me.Label61.Text = "leer"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(968, 642)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(24, 20)
        Me.Label509.Text = "g"
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(700, 669)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(156, 23)
        Me.Button12.TabIndex = 275
        Me.Button12.Text = "aus der Eingabenliste"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(862, 669)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(64, 20)
        Me.Label128.Text = "leer"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(932, 669)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(64, 20)
        Me.TextBox43.TabIndex = 277
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(1002, 669)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(27, 20)
        Me.Label510.Text = "d ="
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(1035, 669)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 20)
        Me.Label131.Text = "leer"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(1105, 669)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(24, 20)
        Me.Label511.Text = "mm"
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(1135, 669)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(64, 20)
        Me.Label133.Text = "leer"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(1205, 669)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(24, 20)
        Me.Label512.Text = "cm"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(700, 696)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(124, 23)
        Me.Button9.TabIndex = 283
        Me.Button9.Text = "aus einer Fläche"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(830, 696)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 284
        Me.TextBox11.Text = "Fläche in mm²"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Location = New System.Drawing.Point(936, 696)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(27, 20)
        Me.Label513.Text = "d ="
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(969, 696)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 20)
        Me.Label70.Text = "leer"
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(1039, 696)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(24, 20)
        Me.Label514.Text = "mm"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(1069, 696)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(64, 20)
        Me.Label77.Text = "leer"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Location = New System.Drawing.Point(1139, 696)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(24, 20)
        Me.Label515.Text = "cm"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(700, 723)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(130, 23)
        Me.Button10.TabIndex = 290
        Me.Button10.Text = "aus einem Volumen"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Location = New System.Drawing.Point(836, 723)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(27, 20)
        Me.Label516.Text = "s ="
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(869, 723)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(64, 20)
        Me.TextBox42.TabIndex = 292
        Me.TextBox42.Text = "0,001"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(939, 723)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 293
        Me.TextBox12.Text = "Volumen in cm³"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(1045, 723)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(27, 20)
        Me.Label517.Text = "d ="
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(1078, 723)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 20)
        Me.Label71.Text = "leer"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(1148, 723)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(24, 20)
        Me.Label518.Text = "mm"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(1178, 723)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(64, 20)
        Me.Label78.Text = "leer"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(1248, 723)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(24, 20)
        Me.Label519.Text = "cm"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(10, 819)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(332, 23)
        Me.Button15.TabIndex = 299
        Me.Button15.Text = "Rondendurchmesser bei V = const. nach Blechdicke"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(10, 846)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(27, 20)
        Me.Label520.Text = "aus"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Location = New System.Drawing.Point(43, 846)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(66, 20)
        Me.Label521.Text = "der Summe"
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Location = New System.Drawing.Point(155, 846)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(118, 20)
        Me.Label522.Text = "der Eingabenliste"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(279, 846)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(79, 20)
        Me.Label523.Text = "der Eingabe"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Location = New System.Drawing.Point(10, 873)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(27, 20)
        Me.Label524.Text = "A ="
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(43, 873)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(64, 20)
        Me.Label176.Text = "leer"
        '
        'Label206
        '
        Me.Label206.Location = New System.Drawing.Point(113, 873)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(64, 20)
        Me.Label206.Text = "leer"
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(183, 873)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(64, 20)
        Me.Label224.Text = "leer"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Location = New System.Drawing.Point(10, 900)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(27, 20)
        Me.Label525.Text = "d ="
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(43, 900)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(64, 20)
        Me.Label195.Text = "leer"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Location = New System.Drawing.Point(10, 927)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(27, 20)
        Me.Label526.Text = "V ="
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(43, 927)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(64, 20)
        Me.Label182.Text = "leer"
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(113, 927)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(64, 20)
        Me.Label212.Text = "leer"
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(183, 927)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(64, 20)
        Me.Label228.Text = "leer"
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Location = New System.Drawing.Point(253, 927)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(27, 20)
        Me.Label527.Text = "mm³"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Location = New System.Drawing.Point(10, 954)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(112, 20)
        Me.Label528.Text = "s = 1,00 mm: d ="
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(128, 954)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(64, 20)
        Me.Label202.Text = "leer"
        '
        'Label215
        '
        Me.Label215.Location = New System.Drawing.Point(198, 954)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(64, 20)
        Me.Label215.Text = "leer"
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(268, 954)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(64, 20)
        Me.Label233.Text = "leer"
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Location = New System.Drawing.Point(10, 981)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(27, 20)
        Me.Label529.Text = "s ="
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Location = New System.Drawing.Point(43, 981)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(170, 20)
        Me.Label530.Text = "Rondendurchmesser d in mm"
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(10, 1008)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(64, 20)
        Me.Label184.Text = "0,50"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Location = New System.Drawing.Point(80, 1008)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(24, 20)
        Me.Label531.Text = "mm"
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(110, 1008)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(64, 20)
        Me.Label185.Text = "leer"
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(180, 1008)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(64, 20)
        Me.Label214.Text = "leer"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(250, 1008)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(64, 20)
        Me.Label232.Text = "leer"
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(10, 1035)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(64, 20)
        Me.Label186.Text = "1,50"
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Location = New System.Drawing.Point(80, 1035)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(24, 20)
        Me.Label532.Text = "mm"
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(110, 1035)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(64, 20)
        Me.Label187.Text = "leer"
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(180, 1035)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(64, 20)
        Me.Label216.Text = "leer"
        '
        'Label234
        '
        Me.Label234.Location = New System.Drawing.Point(250, 1035)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(64, 20)
        Me.Label234.Text = "leer"
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(10, 1062)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(64, 20)
        Me.Label188.Text = "2,00"
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Location = New System.Drawing.Point(80, 1062)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(24, 20)
        Me.Label533.Text = "mm"
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(110, 1062)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(64, 20)
        Me.Label189.Text = "leer"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(180, 1062)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(64, 20)
        Me.Label217.Text = "leer"
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(250, 1062)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(64, 20)
        Me.Label235.Text = "leer"
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(10, 1089)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(64, 20)
        Me.Label190.Text = "2,50"
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Location = New System.Drawing.Point(80, 1089)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(24, 20)
        Me.Label534.Text = "mm"
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(110, 1089)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(64, 20)
        Me.Label191.Text = "leer"
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(180, 1089)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(64, 20)
        Me.Label218.Text = "leer"
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(250, 1089)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(64, 20)
        Me.Label236.Text = "leer"
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(10, 1116)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(64, 20)
        Me.Label192.Text = "3,00"
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(80, 1116)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(24, 20)
        Me.Label535.Text = "mm"
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(110, 1116)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(64, 20)
        Me.Label193.Text = "leer"
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(180, 1116)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(64, 20)
        Me.Label219.Text = "leer"
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(250, 1116)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(64, 20)
        Me.Label237.Text = "leer"
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(700, 819)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(131, 20)
        Me.Label536.Text = "Volumen einer Ronde"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(837, 819)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(60, 23)
        Me.Button16.TabIndex = 347
        Me.Button16.Text = "go"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(700, 846)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(27, 20)
        Me.Label537.Text = "d ="
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(733, 846)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(64, 20)
        Me.TextBox25.TabIndex = 349
        Me.TextBox25.Text = "1"
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(803, 846)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(24, 20)
        Me.Label538.Text = "mm"
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Location = New System.Drawing.Point(700, 873)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(27, 20)
        Me.Label539.Text = "s ="
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(733, 873)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(64, 20)
        Me.TextBox26.TabIndex = 352
        Me.TextBox26.Text = "1"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(803, 873)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(24, 20)
        Me.Label540.Text = "mm"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(700, 900)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(27, 20)
        Me.Label541.Text = "V ="
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(733, 900)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(64, 20)
        Me.Label243.Text = "leer"
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(803, 900)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(27, 20)
        Me.Label542.Text = "mm³"
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(700, 927)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(27, 20)
        Me.Label543.Text = "s ="
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Location = New System.Drawing.Point(733, 927)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(53, 20)
        Me.Label544.Text = "d in mm"
        '
        'Label246
        '
        Me.Label246.Location = New System.Drawing.Point(700, 954)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(64, 20)
        Me.Label246.Text = "0,50"
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(770, 954)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(24, 20)
        Me.Label545.Text = "mm"
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(800, 954)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(64, 20)
        Me.Label254.Text = "leer"
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(700, 981)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(64, 20)
        Me.Label247.Text = "1,00"
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(770, 981)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(24, 20)
        Me.Label546.Text = "mm"
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(800, 981)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(64, 20)
        Me.Label255.Text = "leer"
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(700, 1008)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(64, 20)
        Me.Label248.Text = "1,50"
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(770, 1008)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(24, 20)
        Me.Label547.Text = "mm"
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(800, 1008)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(64, 20)
        Me.Label256.Text = "leer"
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(700, 1035)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(64, 20)
        Me.Label249.Text = "2,00"
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(770, 1035)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(24, 20)
        Me.Label548.Text = "mm"
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(800, 1035)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(64, 20)
        Me.Label257.Text = "leer"
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(700, 1062)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(64, 20)
        Me.Label250.Text = "2,50"
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(770, 1062)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(24, 20)
        Me.Label549.Text = "mm"
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(800, 1062)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(64, 20)
        Me.Label258.Text = "leer"
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(700, 1089)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(64, 20)
        Me.Label251.Text = "3,00"
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.Location = New System.Drawing.Point(770, 1089)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(24, 20)
        Me.Label550.Text = "mm"
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(800, 1089)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(64, 20)
        Me.Label259.Text = "leer"
        '
        'rondenvolumen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.Label550)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.Label258)
        Me.Controls.Add(Me.Label549)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.Label548)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.Label547)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.Label546)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.Label545)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.Label544)
        Me.Controls.Add(Me.Label543)
        Me.Controls.Add(Me.Label542)
        Me.Controls.Add(Me.Label243)
        Me.Controls.Add(Me.Label541)
        Me.Controls.Add(Me.Label540)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label539)
        Me.Controls.Add(Me.Label538)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label537)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label536)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label535)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label534)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label533)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label532)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label531)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.Label530)
        Me.Controls.Add(Me.Label529)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label528)
        Me.Controls.Add(Me.Label527)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.Label526)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label525)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label524)
        Me.Controls.Add(Me.Label523)
        Me.Controls.Add(Me.Label522)
        Me.Controls.Add(Me.Label521)
        Me.Controls.Add(Me.Label520)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label519)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label518)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label517)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label516)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label515)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label514)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label513)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label512)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label511)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label510)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label509)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label508)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label507)
        Me.Controls.Add(Me.Label506)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label505)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label504)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label503)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label502)
        Me.Controls.Add(Me.Label501)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.Label500)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.Label499)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label498)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label497)
        Me.Controls.Add(Me.Label496)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label495)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label494)
        Me.Controls.Add(Me.Label298)
        Me.Controls.Add(Me.Label493)
        Me.Controls.Add(Me.Label297)
        Me.Controls.Add(Me.Label492)
        Me.Controls.Add(Me.Label491)
        Me.Controls.Add(Me.Label291)
        Me.Controls.Add(Me.Label490)
        Me.Controls.Add(Me.Label290)
        Me.Controls.Add(Me.Label489)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label488)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label487)
        Me.Controls.Add(Me.Label486)
        Me.Controls.Add(Me.Label286)
        Me.Controls.Add(Me.Label485)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.Label484)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label483)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label482)
        Me.Controls.Add(Me.Label481)
        Me.Controls.Add(Me.Label281)
        Me.Controls.Add(Me.Label480)
        Me.Controls.Add(Me.Label280)
        Me.Controls.Add(Me.Label479)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label478)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label477)
        Me.Controls.Add(Me.Label476)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.Label475)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.Label474)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label473)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label472)
        Me.Controls.Add(Me.Label471)
        Me.Controls.Add(Me.Label271)
        Me.Controls.Add(Me.Label470)
        Me.Controls.Add(Me.Label270)
        Me.Controls.Add(Me.Label469)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label468)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label467)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label357)
        Me.Controls.Add(Me.Label466)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label465)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label464)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label463)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label462)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label461)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label460)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label459)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label458)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label457)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label456)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label455)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label454)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label453)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label452)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label451)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label450)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label449)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label448)
        Me.Controls.Add(Me.Label307)
        Me.Controls.Add(Me.Label447)
        Me.Controls.Add(Me.Label446)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label445)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label444)
        Me.Controls.Add(Me.Label443)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label442)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label441)
        Me.Controls.Add(Me.Label355)
        Me.Controls.Add(Me.Label440)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label439)
        Me.Controls.Add(Me.Label438)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label437)
        Me.Controls.Add(Me.Label436)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label435)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label434)
        Me.Controls.Add(Me.Label433)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label432)
        Me.Controls.Add(Me.Label431)
        Me.Controls.Add(Me.Label347)
        Me.Controls.Add(Me.Label430)
        Me.Controls.Add(Me.Label346)
        Me.Controls.Add(Me.Label429)
        Me.Controls.Add(Me.Label428)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label427)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label426)
        Me.Controls.Add(Me.Label356)
        Me.Controls.Add(Me.Label425)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label424)
        Me.Controls.Add(Me.Label423)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label422)
        Me.Controls.Add(Me.Label421)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label420)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label419)
        Me.Controls.Add(Me.Label418)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label417)
        Me.Controls.Add(Me.Label416)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label415)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label414)
        Me.Controls.Add(Me.Label413)
        Me.Controls.Add(Me.Label335)
        Me.Controls.Add(Me.Label412)
        Me.Controls.Add(Me.Label334)
        Me.Controls.Add(Me.Label411)
        Me.Controls.Add(Me.Label410)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label409)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label408)
        Me.Controls.Add(Me.Label354)
        Me.Controls.Add(Me.Label407)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label406)
        Me.Controls.Add(Me.Label405)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label404)
        Me.Controls.Add(Me.Label403)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label402)
        Me.Controls.Add(Me.Label401)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label400)
        Me.Controls.Add(Me.Label399)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label398)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label397)
        Me.Controls.Add(Me.Label396)
        Me.Controls.Add(Me.Label327)
        Me.Controls.Add(Me.Label395)
        Me.Controls.Add(Me.Label326)
        Me.Controls.Add(Me.Label394)
        Me.Controls.Add(Me.Label393)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label392)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label391)
        Me.Controls.Add(Me.Label353)
        Me.Controls.Add(Me.Label390)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label389)
        Me.Controls.Add(Me.Label388)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label387)
        Me.Controls.Add(Me.Label386)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label385)
        Me.Controls.Add(Me.Label384)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label383)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label382)
        Me.Controls.Add(Me.Label381)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Label380)
        Me.Controls.Add(Me.Label318)
        Me.Controls.Add(Me.Label379)
        Me.Controls.Add(Me.Label378)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label377)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label376)
        Me.Controls.Add(Me.Label352)
        Me.Controls.Add(Me.Label375)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label374)
        Me.Controls.Add(Me.Label373)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label372)
        Me.Controls.Add(Me.Label371)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label370)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label369)
        Me.Controls.Add(Me.Label368)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.Label367)
        Me.Controls.Add(Me.Label264)
        Me.Controls.Add(Me.Label366)
        Me.Controls.Add(Me.Label365)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label364)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label363)
        Me.Controls.Add(Me.Label351)
        Me.Controls.Add(Me.Label362)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label361)
        Me.Controls.Add(Me.Label360)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label359)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label358)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "rondenvolumen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "rondenvolumen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Label531 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label534 As System.Windows.Forms.Label
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents Label539 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label543 As System.Windows.Forms.Label
    Friend WithEvents Label544 As System.Windows.Forms.Label
    Friend WithEvents Label545 As System.Windows.Forms.Label
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label550 As System.Windows.Forms.Label

End Class
