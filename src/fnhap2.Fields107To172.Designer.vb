Partial Class fnhap2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(348, 205)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(51, 13)
        Me.Label107.TabIndex = 238
        Me.Label107.Text = "Label107"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(380, 222)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(53, 20)
        Me.TextBox108.TabIndex = 241
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(348, 223)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(51, 13)
        Me.Label108.TabIndex = 240
        Me.Label108.Text = "Label108"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(380, 239)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(53, 20)
        Me.TextBox109.TabIndex = 243
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(348, 240)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(51, 13)
        Me.Label109.TabIndex = 242
        Me.Label109.Text = "Label109"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(380, 257)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(53, 20)
        Me.TextBox110.TabIndex = 245
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(348, 258)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(51, 13)
        Me.Label110.TabIndex = 244
        Me.Label110.Text = "Label110"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(380, 274)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(53, 20)
        Me.TextBox111.TabIndex = 247
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(348, 276)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(51, 13)
        Me.Label111.TabIndex = 246
        Me.Label111.Text = "Label111"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(380, 292)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(53, 20)
        Me.TextBox112.TabIndex = 249
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(348, 293)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(51, 13)
        Me.Label112.TabIndex = 248
        Me.Label112.Text = "Label112"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(380, 309)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(53, 20)
        Me.TextBox113.TabIndex = 251
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(348, 311)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(51, 13)
        Me.Label113.TabIndex = 250
        Me.Label113.Text = "Label113"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(380, 327)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(53, 20)
        Me.TextBox114.TabIndex = 253
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(348, 328)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(51, 13)
        Me.Label114.TabIndex = 252
        Me.Label114.Text = "Label114"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(380, 344)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(53, 20)
        Me.TextBox115.TabIndex = 255
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(348, 346)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(51, 13)
        Me.Label115.TabIndex = 254
        Me.Label115.Text = "Label115"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(380, 362)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(53, 20)
        Me.TextBox116.TabIndex = 257
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(347, 363)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 13)
        Me.Label116.TabIndex = 256
        Me.Label116.Text = "Label116"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(380, 380)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(53, 20)
        Me.TextBox117.TabIndex = 259
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(347, 381)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(51, 13)
        Me.Label117.TabIndex = 258
        Me.Label117.Text = "Label117"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(380, 397)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(53, 20)
        Me.TextBox118.TabIndex = 261
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(347, 398)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(51, 13)
        Me.Label118.TabIndex = 260
        Me.Label118.Text = "Label118"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(380, 415)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(53, 20)
        Me.TextBox119.TabIndex = 263
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(347, 416)
        Me.Label119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(51, 13)
        Me.Label119.TabIndex = 262
        Me.Label119.Text = "Label119"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(380, 432)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(53, 20)
        Me.TextBox120.TabIndex = 265
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(347, 434)
        Me.Label120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(51, 13)
        Me.Label120.TabIndex = 264
        Me.Label120.Text = "Label120"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(468, 28)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(53, 20)
        Me.TextBox121.TabIndex = 267
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(435, 29)
        Me.Label121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(51, 13)
        Me.Label121.TabIndex = 266
        Me.Label121.Text = "Label121"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(468, 45)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(53, 20)
        Me.TextBox122.TabIndex = 269
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(435, 47)
        Me.Label122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(51, 13)
        Me.Label122.TabIndex = 268
        Me.Label122.Text = "Label122"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(468, 63)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(53, 20)
        Me.TextBox123.TabIndex = 271
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(435, 64)
        Me.Label123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 13)
        Me.Label123.TabIndex = 270
        Me.Label123.Text = "Label123"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(468, 81)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(53, 20)
        Me.TextBox124.TabIndex = 273
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(435, 82)
        Me.Label124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(51, 13)
        Me.Label124.TabIndex = 272
        Me.Label124.Text = "Label124"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(468, 98)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(53, 20)
        Me.TextBox125.TabIndex = 275
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(435, 99)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(51, 13)
        Me.Label125.TabIndex = 274
        Me.Label125.Text = "Label125"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(468, 116)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(53, 20)
        Me.TextBox126.TabIndex = 277
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(435, 117)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(51, 13)
        Me.Label126.TabIndex = 276
        Me.Label126.Text = "Label126"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(468, 133)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(53, 20)
        Me.TextBox127.TabIndex = 279
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(435, 135)
        Me.Label127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(51, 13)
        Me.Label127.TabIndex = 278
        Me.Label127.Text = "Label127"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(468, 151)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(53, 20)
        Me.TextBox128.TabIndex = 281
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(435, 152)
        Me.Label128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(51, 13)
        Me.Label128.TabIndex = 280
        Me.Label128.Text = "Label128"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(468, 168)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(53, 20)
        Me.TextBox129.TabIndex = 283
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(435, 170)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(51, 13)
        Me.Label129.TabIndex = 282
        Me.Label129.Text = "Label129"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(468, 186)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(53, 20)
        Me.TextBox130.TabIndex = 285
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(435, 187)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(51, 13)
        Me.Label130.TabIndex = 284
        Me.Label130.Text = "Label130"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(468, 203)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(53, 20)
        Me.TextBox131.TabIndex = 287
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(435, 205)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(51, 13)
        Me.Label131.TabIndex = 286
        Me.Label131.Text = "Label131"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(468, 221)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(53, 20)
        Me.TextBox132.TabIndex = 289
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(435, 222)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(51, 13)
        Me.Label132.TabIndex = 288
        Me.Label132.Text = "Label132"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(468, 239)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(53, 20)
        Me.TextBox133.TabIndex = 291
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(435, 240)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(51, 13)
        Me.Label133.TabIndex = 290
        Me.Label133.Text = "Label133"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(468, 256)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(53, 20)
        Me.TextBox134.TabIndex = 293
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(435, 257)
        Me.Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(51, 13)
        Me.Label134.TabIndex = 292
        Me.Label134.Text = "Label134"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(468, 274)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(53, 20)
        Me.TextBox135.TabIndex = 295
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(435, 275)
        Me.Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(51, 13)
        Me.Label135.TabIndex = 294
        Me.Label135.Text = "Label135"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(468, 291)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(53, 20)
        Me.TextBox136.TabIndex = 297
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(435, 292)
        Me.Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(51, 13)
        Me.Label136.TabIndex = 296
        Me.Label136.Text = "Label136"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(468, 309)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(53, 20)
        Me.TextBox137.TabIndex = 299
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(435, 310)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(51, 13)
        Me.Label137.TabIndex = 298
        Me.Label137.Text = "Label137"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(468, 326)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(53, 20)
        Me.TextBox138.TabIndex = 301
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(435, 328)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(51, 13)
        Me.Label138.TabIndex = 300
        Me.Label138.Text = "Label138"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(468, 344)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(53, 20)
        Me.TextBox139.TabIndex = 303
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(435, 345)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(51, 13)
        Me.Label139.TabIndex = 302
        Me.Label139.Text = "Label139"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(468, 361)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(53, 20)
        Me.TextBox140.TabIndex = 305
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(435, 363)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(51, 13)
        Me.Label140.TabIndex = 304
        Me.Label140.Text = "Label140"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(468, 379)
        Me.TextBox141.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(53, 20)
        Me.TextBox141.TabIndex = 307
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(435, 380)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(51, 13)
        Me.Label141.TabIndex = 306
        Me.Label141.Text = "Label141"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(468, 396)
        Me.TextBox142.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(53, 20)
        Me.TextBox142.TabIndex = 309
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(435, 398)
        Me.Label142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(51, 13)
        Me.Label142.TabIndex = 308
        Me.Label142.Text = "Label142"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(468, 414)
        Me.TextBox143.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(53, 20)
        Me.TextBox143.TabIndex = 311
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(435, 415)
        Me.Label143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(51, 13)
        Me.Label143.TabIndex = 310
        Me.Label143.Text = "Label143"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(468, 432)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(53, 20)
        Me.TextBox144.TabIndex = 313
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(435, 433)
        Me.Label144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(51, 13)
        Me.Label144.TabIndex = 312
        Me.Label144.Text = "Label144"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(556, 27)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(53, 20)
        Me.TextBox145.TabIndex = 315
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(523, 28)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(51, 13)
        Me.Label145.TabIndex = 314
        Me.Label145.Text = "Label145"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(556, 44)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(53, 20)
        Me.TextBox146.TabIndex = 317
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(523, 45)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(51, 13)
        Me.Label146.TabIndex = 316
        Me.Label146.Text = "Label146"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(556, 62)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(53, 20)
        Me.TextBox147.TabIndex = 319
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(523, 63)
        Me.Label147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(51, 13)
        Me.Label147.TabIndex = 318
        Me.Label147.Text = "Label147"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(556, 79)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(53, 20)
        Me.TextBox148.TabIndex = 321
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(523, 81)
        Me.Label148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(51, 13)
        Me.Label148.TabIndex = 320
        Me.Label148.Text = "Label148"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(556, 97)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(53, 20)
        Me.TextBox149.TabIndex = 323
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(523, 98)
        Me.Label149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(51, 13)
        Me.Label149.TabIndex = 322
        Me.Label149.Text = "Label149"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(556, 114)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(53, 20)
        Me.TextBox150.TabIndex = 325
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(523, 116)
        Me.Label150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(51, 13)
        Me.Label150.TabIndex = 324
        Me.Label150.Text = "Label150"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(556, 132)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(53, 20)
        Me.TextBox151.TabIndex = 327
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(523, 133)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(51, 13)
        Me.Label151.TabIndex = 326
        Me.Label151.Text = "Label151"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(556, 149)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(53, 20)
        Me.TextBox152.TabIndex = 329
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(523, 151)
        Me.Label152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(51, 13)
        Me.Label152.TabIndex = 328
        Me.Label152.Text = "Label152"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(556, 167)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(53, 20)
        Me.TextBox153.TabIndex = 331
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(523, 168)
        Me.Label153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(51, 13)
        Me.Label153.TabIndex = 330
        Me.Label153.Text = "Label153"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(556, 185)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(53, 20)
        Me.TextBox154.TabIndex = 333
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(523, 186)
        Me.Label154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(51, 13)
        Me.Label154.TabIndex = 332
        Me.Label154.Text = "Label154"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(556, 202)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(53, 20)
        Me.TextBox155.TabIndex = 335
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(523, 203)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(51, 13)
        Me.Label155.TabIndex = 334
        Me.Label155.Text = "Label155"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(556, 220)
        Me.TextBox156.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(53, 20)
        Me.TextBox156.TabIndex = 337
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(523, 221)
        Me.Label156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(51, 13)
        Me.Label156.TabIndex = 336
        Me.Label156.Text = "Label156"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(556, 237)
        Me.TextBox157.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(53, 20)
        Me.TextBox157.TabIndex = 339
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(523, 239)
        Me.Label157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(51, 13)
        Me.Label157.TabIndex = 338
        Me.Label157.Text = "Label157"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(556, 255)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(53, 20)
        Me.TextBox158.TabIndex = 341
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(523, 256)
        Me.Label158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(51, 13)
        Me.Label158.TabIndex = 340
        Me.Label158.Text = "Label158"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(556, 272)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(53, 20)
        Me.TextBox159.TabIndex = 343
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(523, 274)
        Me.Label159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(51, 13)
        Me.Label159.TabIndex = 342
        Me.Label159.Text = "Label159"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(556, 290)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(53, 20)
        Me.TextBox160.TabIndex = 345
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(523, 291)
        Me.Label160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(51, 13)
        Me.Label160.TabIndex = 344
        Me.Label160.Text = "Label160"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(556, 307)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(53, 20)
        Me.TextBox161.TabIndex = 347
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(523, 309)
        Me.Label161.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(51, 13)
        Me.Label161.TabIndex = 346
        Me.Label161.Text = "Label161"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(557, 325)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(53, 20)
        Me.TextBox162.TabIndex = 349
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(524, 326)
        Me.Label162.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(51, 13)
        Me.Label162.TabIndex = 348
        Me.Label162.Text = "Label162"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(557, 343)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(53, 20)
        Me.TextBox163.TabIndex = 351
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(524, 344)
        Me.Label163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(51, 13)
        Me.Label163.TabIndex = 350
        Me.Label163.Text = "Label163"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(557, 360)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(53, 20)
        Me.TextBox164.TabIndex = 353
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(524, 361)
        Me.Label164.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(51, 13)
        Me.Label164.TabIndex = 352
        Me.Label164.Text = "Label164"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(557, 378)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(53, 20)
        Me.TextBox165.TabIndex = 355
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(524, 379)
        Me.Label165.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(51, 13)
        Me.Label165.TabIndex = 354
        Me.Label165.Text = "Label165"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(557, 395)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(53, 20)
        Me.TextBox166.TabIndex = 357
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(524, 396)
        Me.Label166.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(51, 13)
        Me.Label166.TabIndex = 356
        Me.Label166.Text = "Label166"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(557, 413)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(53, 20)
        Me.TextBox167.TabIndex = 359
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(524, 414)
        Me.Label167.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(51, 13)
        Me.Label167.TabIndex = 358
        Me.Label167.Text = "Label167"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(557, 430)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(53, 20)
        Me.TextBox168.TabIndex = 361
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(524, 432)
        Me.Label168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(51, 13)
        Me.Label168.TabIndex = 360
        Me.Label168.Text = "Label168"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(643, 26)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(53, 20)
        Me.TextBox169.TabIndex = 363
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(611, 27)
        Me.Label169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(51, 13)
        Me.Label169.TabIndex = 362
        Me.Label169.Text = "Label169"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(643, 44)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(53, 20)
        Me.TextBox170.TabIndex = 365
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(611, 45)
        Me.Label170.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(51, 13)
        Me.Label170.TabIndex = 364
        Me.Label170.Text = "Label170"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(643, 61)
        Me.TextBox171.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(53, 20)
        Me.TextBox171.TabIndex = 367
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(611, 62)
        Me.Label171.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(51, 13)
        Me.Label171.TabIndex = 366
        Me.Label171.Text = "Label171"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(643, 79)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(53, 20)
        Me.TextBox172.TabIndex = 369
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(611, 80)
    End Sub

End Class
