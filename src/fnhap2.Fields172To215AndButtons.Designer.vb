Partial Class fnhap2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'Label172
        '
        Me.Label172.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(51, 13)
        Me.Label172.TabIndex = 368
        Me.Label172.Text = "Label172"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(643, 96)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(53, 20)
        Me.TextBox173.TabIndex = 371
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(611, 97)
        Me.Label173.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(51, 13)
        Me.Label173.TabIndex = 370
        Me.Label173.Text = "Label173"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(643, 114)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(53, 20)
        Me.TextBox174.TabIndex = 373
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(611, 115)
        Me.Label174.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(51, 13)
        Me.Label174.TabIndex = 372
        Me.Label174.Text = "Label174"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(643, 131)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(53, 20)
        Me.TextBox175.TabIndex = 375
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(611, 133)
        Me.Label175.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(51, 13)
        Me.Label175.TabIndex = 374
        Me.Label175.Text = "Label175"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(643, 149)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(53, 20)
        Me.TextBox176.TabIndex = 377
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(611, 150)
        Me.Label176.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(51, 13)
        Me.Label176.TabIndex = 376
        Me.Label176.Text = "Label176"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(643, 166)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(53, 20)
        Me.TextBox177.TabIndex = 379
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(611, 168)
        Me.Label177.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(51, 13)
        Me.Label177.TabIndex = 378
        Me.Label177.Text = "Label177"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(643, 184)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(53, 20)
        Me.TextBox178.TabIndex = 381
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(611, 185)
        Me.Label178.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(51, 13)
        Me.Label178.TabIndex = 380
        Me.Label178.Text = "Label178"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(643, 201)
        Me.TextBox179.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(53, 20)
        Me.TextBox179.TabIndex = 383
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(611, 203)
        Me.Label179.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(51, 13)
        Me.Label179.TabIndex = 382
        Me.Label179.Text = "Label179"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(643, 219)
        Me.TextBox180.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(53, 20)
        Me.TextBox180.TabIndex = 385
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(611, 220)
        Me.Label180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(51, 13)
        Me.Label180.TabIndex = 384
        Me.Label180.Text = "Label180"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(643, 237)
        Me.TextBox181.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(53, 20)
        Me.TextBox181.TabIndex = 387
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(611, 238)
        Me.Label181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(51, 13)
        Me.Label181.TabIndex = 386
        Me.Label181.Text = "Label181"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(643, 254)
        Me.TextBox182.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(53, 20)
        Me.TextBox182.TabIndex = 389
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(611, 255)
        Me.Label182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(51, 13)
        Me.Label182.TabIndex = 388
        Me.Label182.Text = "Label182"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(643, 272)
        Me.TextBox183.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(53, 20)
        Me.TextBox183.TabIndex = 391
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(611, 273)
        Me.Label183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(51, 13)
        Me.Label183.TabIndex = 390
        Me.Label183.Text = "Label183"
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(643, 289)
        Me.TextBox184.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(53, 20)
        Me.TextBox184.TabIndex = 393
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(611, 291)
        Me.Label184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(51, 13)
        Me.Label184.TabIndex = 392
        Me.Label184.Text = "Label184"
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(643, 307)
        Me.TextBox185.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(53, 20)
        Me.TextBox185.TabIndex = 395
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(611, 308)
        Me.Label185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(51, 13)
        Me.Label185.TabIndex = 394
        Me.Label185.Text = "Label185"
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(643, 324)
        Me.TextBox186.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(53, 20)
        Me.TextBox186.TabIndex = 397
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(611, 326)
        Me.Label186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(51, 13)
        Me.Label186.TabIndex = 396
        Me.Label186.Text = "Label186"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(643, 342)
        Me.TextBox187.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(53, 20)
        Me.TextBox187.TabIndex = 399
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(611, 343)
        Me.Label187.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(51, 13)
        Me.Label187.TabIndex = 398
        Me.Label187.Text = "Label187"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(643, 359)
        Me.TextBox188.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(53, 20)
        Me.TextBox188.TabIndex = 401
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(611, 361)
        Me.Label188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(51, 13)
        Me.Label188.TabIndex = 400
        Me.Label188.Text = "Label188"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(643, 377)
        Me.TextBox189.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(53, 20)
        Me.TextBox189.TabIndex = 403
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(611, 378)
        Me.Label189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(51, 13)
        Me.Label189.TabIndex = 402
        Me.Label189.Text = "Label189"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(643, 395)
        Me.TextBox190.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(53, 20)
        Me.TextBox190.TabIndex = 405
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(611, 396)
        Me.Label190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(51, 13)
        Me.Label190.TabIndex = 404
        Me.Label190.Text = "Label190"
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(643, 412)
        Me.TextBox191.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(53, 20)
        Me.TextBox191.TabIndex = 407
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(611, 413)
        Me.Label191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(51, 13)
        Me.Label191.TabIndex = 406
        Me.Label191.Text = "Label191"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(643, 430)
        Me.TextBox192.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(53, 20)
        Me.TextBox192.TabIndex = 409
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(611, 431)
        Me.Label192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(51, 13)
        Me.Label192.TabIndex = 408
        Me.Label192.Text = "Label192"
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(731, 25)
        Me.TextBox193.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(53, 20)
        Me.TextBox193.TabIndex = 411
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(699, 27)
        Me.Label193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(51, 13)
        Me.Label193.TabIndex = 410
        Me.Label193.Text = "Label193"
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(731, 43)
        Me.TextBox194.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(53, 20)
        Me.TextBox194.TabIndex = 413
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(699, 44)
        Me.Label194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(51, 13)
        Me.Label194.TabIndex = 412
        Me.Label194.Text = "Label194"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(731, 60)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(53, 20)
        Me.TextBox195.TabIndex = 415
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(699, 62)
        Me.Label195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(51, 13)
        Me.Label195.TabIndex = 414
        Me.Label195.Text = "Label195"
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(731, 78)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(53, 20)
        Me.TextBox196.TabIndex = 417
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(699, 79)
        Me.Label196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(51, 13)
        Me.Label196.TabIndex = 416
        Me.Label196.Text = "Label196"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(731, 96)
        Me.TextBox197.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(53, 20)
        Me.TextBox197.TabIndex = 419
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(699, 97)
        Me.Label197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(51, 13)
        Me.Label197.TabIndex = 418
        Me.Label197.Text = "Label197"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(731, 113)
        Me.TextBox198.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(53, 20)
        Me.TextBox198.TabIndex = 421
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(699, 114)
        Me.Label198.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(51, 13)
        Me.Label198.TabIndex = 420
        Me.Label198.Text = "Label198"
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(731, 131)
        Me.TextBox199.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(53, 20)
        Me.TextBox199.TabIndex = 423
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(699, 132)
        Me.Label199.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(51, 13)
        Me.Label199.TabIndex = 422
        Me.Label199.Text = "Label199"
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(731, 148)
        Me.TextBox200.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(53, 20)
        Me.TextBox200.TabIndex = 425
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(699, 149)
        Me.Label200.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(51, 13)
        Me.Label200.TabIndex = 424
        Me.Label200.Text = "Label200"
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(731, 166)
        Me.TextBox201.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(53, 20)
        Me.TextBox201.TabIndex = 427
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(699, 167)
        Me.Label201.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(51, 13)
        Me.Label201.TabIndex = 426
        Me.Label201.Text = "Label201"
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(731, 183)
        Me.TextBox202.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(53, 20)
        Me.TextBox202.TabIndex = 429
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(699, 185)
        Me.Label202.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(51, 13)
        Me.Label202.TabIndex = 428
        Me.Label202.Text = "Label202"
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(731, 201)
        Me.TextBox203.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(53, 20)
        Me.TextBox203.TabIndex = 431
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(699, 202)
        Me.Label203.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(51, 13)
        Me.Label203.TabIndex = 430
        Me.Label203.Text = "Label203"
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(731, 218)
        Me.TextBox204.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(53, 20)
        Me.TextBox204.TabIndex = 433
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(699, 220)
        Me.Label204.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(51, 13)
        Me.Label204.TabIndex = 432
        Me.Label204.Text = "Label204"
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(731, 236)
        Me.TextBox205.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(53, 20)
        Me.TextBox205.TabIndex = 435
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(699, 237)
        Me.Label205.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(51, 13)
        Me.Label205.TabIndex = 434
        Me.Label205.Text = "Label205"
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(731, 253)
        Me.TextBox206.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(53, 20)
        Me.TextBox206.TabIndex = 437
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(699, 255)
        Me.Label206.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(51, 13)
        Me.Label206.TabIndex = 436
        Me.Label206.Text = "Label206"
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(731, 271)
        Me.TextBox207.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(53, 20)
        Me.TextBox207.TabIndex = 439
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(699, 272)
        Me.Label207.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(51, 13)
        Me.Label207.TabIndex = 438
        Me.Label207.Text = "Label207"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(731, 289)
        Me.TextBox208.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(52, 20)
        Me.TextBox208.TabIndex = 441
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(701, 290)
        Me.Label208.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(51, 13)
        Me.Label208.TabIndex = 440
        Me.Label208.Text = "Label208"
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(731, 306)
        Me.TextBox209.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(52, 20)
        Me.TextBox209.TabIndex = 443
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(701, 307)
        Me.Label209.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(51, 13)
        Me.Label209.TabIndex = 442
        Me.Label209.Text = "Label209"
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(731, 324)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(52, 20)
        Me.TextBox210.TabIndex = 445
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(701, 325)
        Me.Label210.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(51, 13)
        Me.Label210.TabIndex = 444
        Me.Label210.Text = "Label210"
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(731, 341)
        Me.TextBox211.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(52, 20)
        Me.TextBox211.TabIndex = 447
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(701, 343)
        Me.Label211.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(51, 13)
        Me.Label211.TabIndex = 446
        Me.Label211.Text = "Label211"
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(731, 359)
        Me.TextBox212.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(52, 20)
        Me.TextBox212.TabIndex = 449
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(701, 361)
        Me.Label212.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(51, 13)
        Me.Label212.TabIndex = 448
        Me.Label212.Text = "Label212"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(731, 377)
        Me.TextBox213.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(52, 20)
        Me.TextBox213.TabIndex = 451
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(701, 378)
        Me.Label213.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(51, 13)
        Me.Label213.TabIndex = 450
        Me.Label213.Text = "Label213"
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(731, 395)
        Me.TextBox214.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(52, 20)
        Me.TextBox214.TabIndex = 453
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(701, 396)
        Me.Label214.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(51, 13)
        Me.Label214.TabIndex = 452
        Me.Label214.Text = "Label214"
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(731, 412)
        Me.TextBox215.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(52, 20)
        Me.TextBox215.TabIndex = 455
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(701, 413)
        Me.Label215.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(51, 13)
        Me.Label215.TabIndex = 454
        Me.Label215.Text = "Label215"
        '
        'Bxoa
        '
        Me.Bxoa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bxoa.Location = New System.Drawing.Point(557, 4)
        Me.Bxoa.Margin = New System.Windows.Forms.Padding(2)
        Me.Bxoa.Name = "Bxoa"
        Me.Bxoa.Size = New System.Drawing.Size(45, 19)
        Me.Bxoa.TabIndex = 525
        Me.Bxoa.Text = "Xóa"
        Me.Bxoa.UseVisualStyleBackColor = True
        '
        'exitnow
        '
        Me.exitnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitnow.Location = New System.Drawing.Point(796, 301)
        Me.exitnow.Margin = New System.Windows.Forms.Padding(2)
        Me.exitnow.Name = "exitnow"
        Me.exitnow.Size = New System.Drawing.Size(107, 36)
        Me.exitnow.TabIndex = 524
        Me.exitnow.Text = "Thoát"
        Me.exitnow.UseVisualStyleBackColor = True
        '
        'Bghi
        '
        Me.Bghi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bghi.Location = New System.Drawing.Point(506, 4)
        Me.Bghi.Margin = New System.Windows.Forms.Padding(2)
        Me.Bghi.Name = "Bghi"
        Me.Bghi.Size = New System.Drawing.Size(45, 19)
        Me.Bghi.TabIndex = 523
        Me.Bghi.Text = "Ghi"
        Me.Bghi.UseVisualStyleBackColor = True
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(796, 2)
        Me.Last.Margin = New System.Windows.Forms.Padding(2)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(35, 19)
        Me.Last.TabIndex = 522
        Me.Last.Text = ">|"
        Me.Last.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forward.Location = New System.Drawing.Point(756, 2)
        Me.Forward.Margin = New System.Windows.Forms.Padding(2)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(35, 19)
        Me.Forward.TabIndex = 521
        Me.Forward.Text = ">"
        Me.Forward.UseVisualStyleBackColor = True
        '
        'Previous
        '
        Me.Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Previous.Location = New System.Drawing.Point(714, 2)
        Me.Previous.Margin = New System.Windows.Forms.Padding(2)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(35, 19)
        Me.Previous.TabIndex = 520
        Me.Previous.Text = "<"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'First
        '
        Me.First.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.First.Location = New System.Drawing.Point(675, 2)
        Me.First.Margin = New System.Windows.Forms.Padding(2)
        Me.First.Name = "First"
        Me.First.Size = New System.Drawing.Size(35, 19)
        Me.First.TabIndex = 519
        Me.First.Text = "|<"
        Me.First.UseVisualStyleBackColor = True
        '
        'Bthem
        '
        Me.Bthem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bthem.Location = New System.Drawing.Point(438, 4)
        Me.Bthem.Margin = New System.Windows.Forms.Padding(2)
        Me.Bthem.Name = "Bthem"
        Me.Bthem.Size = New System.Drawing.Size(56, 19)
        Me.Bthem.TabIndex = 518
        Me.Bthem.Text = "Thêm"
        Me.Bthem.UseVisualStyleBackColor = True
        '
        'Bshowdata
        '
        Me.Bshowdata.Location = New System.Drawing.Point(796, 227)
        Me.Bshowdata.Margin = New System.Windows.Forms.Padding(2)
        Me.Bshowdata.Name = "Bshowdata"
        Me.Bshowdata.Size = New System.Drawing.Size(107, 36)
        Me.Bshowdata.TabIndex = 529
        Me.Bshowdata.Text = "Danh sách"
        Me.Bshowdata.UseVisualStyleBackColor = True
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(817, 156)
        Me.Tid.Margin = New System.Windows.Forms.Padding(2)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(68, 20)
        Me.Tid.TabIndex = 530
        Me.Tid.Visible = False
        '
        'thung
        '
        Me.thung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.thung.Controls.Add(Me.Button3)
        Me.thung.Controls.Add(Me.Button2)
        Me.thung.Controls.Add(Me.Button1)
        Me.thung.Controls.Add(Me.ldv)
        Me.thung.Controls.Add(Me.Label216)
        Me.thung.Controls.Add(Me.bthungt)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Location = New System.Drawing.Point(3, 3)
        Me.thung.Margin = New System.Windows.Forms.Padding(2)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(908, 467)
        Me.thung.TabIndex = 531
        Me.thung.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(533, 432)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 193
        Me.Button3.Text = "Xóa"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(668, 432)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 192
        Me.Button2.Text = "Ghi lại"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(416, 432)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Lọc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ldv
        '
        Me.ldv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ldv.Location = New System.Drawing.Point(329, 435)
        Me.ldv.Name = "ldv"
        Me.ldv.Size = New System.Drawing.Size(62, 20)
        Me.ldv.TabIndex = 3
        '
        'Label216
        '
        Me.Label216.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(272, 435)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(55, 13)
        Me.Label216.TabIndex = 2
        Me.Label216.Text = "Mã đơn vị"
        '
        'bthungt
        '
        Me.bthungt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthungt.Location = New System.Drawing.Point(792, 424)
        Me.bthungt.Margin = New System.Windows.Forms.Padding(2)
        Me.bthungt.Name = "bthungt"
        Me.bthungt.Size = New System.Drawing.Size(77, 31)
        Me.bthungt.TabIndex = 1
        Me.bthungt.Text = "Quay lại"
        Me.bthungt.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dluoi.EnableHeadersVisualStyles = False
        Me.dluoi.Location = New System.Drawing.Point(9, 9)
        Me.dluoi.Margin = New System.Windows.Forms.Padding(2)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.RowTemplate.Height = 28
        Me.dluoi.Size = New System.Drawing.Size(890, 402)
        Me.dluoi.TabIndex = 0
        '
        'fnhap2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(914, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.Tid)
        Me.Controls.Add(Me.Bxoa)
        Me.Controls.Add(Me.exitnow)
        Me.Controls.Add(Me.Bghi)
        Me.Controls.Add(Me.Last)
        Me.Controls.Add(Me.Forward)
        Me.Controls.Add(Me.Previous)
        Me.Controls.Add(Me.First)
        Me.Controls.Add(Me.Bthem)
        Me.Controls.Add(Me.TextBox215)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.TextBox214)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.TextBox213)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.TextBox212)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.TextBox211)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.TextBox210)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.TextBox205)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.TextBox204)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.TextBox203)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.Label147)
    End Sub
End Class
