Partial Class frmLiabCert
    Inherits frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiabCert))
        Me.Panel1.Controls.Add(Me._ctlLabel_218)
        Me.Panel1.Controls.Add(Me._ctlLabel_219)
        Me.Panel1.Controls.Add(Me._ctlLabel_220)
        Me.Panel1.Controls.Add(Me._ctlLabel_221)
        Me.Panel1.Controls.Add(Me._ctlLabel_222)
        Me.Panel1.Controls.Add(Me._ctlLabel_223)
        Me.Panel1.Controls.Add(Me._ctlLabel_224)
        Me.Panel1.Controls.Add(Me._ctlLabel_225)
        Me.Panel1.Controls.Add(Me._ctlLabel_226)
        Me.Panel1.Controls.Add(Me._ctlLabel_227)
        Me.Panel1.Controls.Add(Me._ctlLabel_228)
        Me.Panel1.Controls.Add(Me._ctlLabel_229)
        Me.Panel1.Controls.Add(Me._ctlLabel_230)
        Me.Panel1.Controls.Add(Me._ctlLabel_231)
        Me.Panel1.Controls.Add(Me._ctlLabel_232)
        Me.Panel1.Controls.Add(Me._ctlLabel_233)
        Me.Panel1.Controls.Add(Me._ctlLabel_234)
        Me.Panel1.Controls.Add(Me._ctlLabel_235)
        Me.Panel1.Controls.Add(Me._ctlLabel_236)
        Me.Panel1.Controls.Add(Me._ctlLabel_237)
        Me.Panel1.Controls.Add(Me._ctlLabel_238)
        Me.Panel1.Controls.Add(Me._ctlLabel_239)
        Me.Panel1.Controls.Add(Me._ctlLabel_240)
        Me.Panel1.Controls.Add(Me._ctlLabel_241)
        Me.Panel1.Controls.Add(Me._ctlLabel_242)
        Me.Panel1.Controls.Add(Me._ctlLabel_243)
        Me.Panel1.Controls.Add(Me._ctlLabel_244)
        Me.Panel1.Controls.Add(Me._ctlLabel_245)
        Me.Panel1.Controls.Add(Me._ctlLabel_246)
        Me.Panel1.Controls.Add(Me._ctlLabel_247)
        Me.Panel1.Controls.Add(Me._ctlLabel_248)
        Me.Panel1.Controls.Add(Me._ctlLabel_249)
        Me.Panel1.Controls.Add(Me._ctlLabel_250)
        Me.Panel1.Controls.Add(Me._ctlLabel_251)
        Me.Panel1.Controls.Add(Me._ctlLabel_252)
        Me.Panel1.Controls.Add(Me._ctlLabel_253)
        Me.Panel1.Controls.Add(Me._ctlLabel_254)
        Me.Panel1.Controls.Add(Me._ctlLabel_255)
        Me.Panel1.Controls.Add(Me._ctlLabel_256)
        Me.Panel1.Controls.Add(Me._ctlLabel_257)
        Me.Panel1.Controls.Add(Me._ctlLabel_258)
        Me.Panel1.Controls.Add(Me._ctlLabel_259)
        Me.Panel1.Controls.Add(Me._ctlLabel_260)
        Me.Panel1.Controls.Add(Me._ctlLabel_261)
        Me.Panel1.Controls.Add(Me._ctlLabel_262)
        Me.Panel1.Controls.Add(Me._ctlLabel_263)
        Me.Panel1.Controls.Add(Me._ctlLabel_264)
        Me.Panel1.Controls.Add(Me._ctlLabel_265)
        Me.Panel1.Controls.Add(Me._ctlLabel_266)
        Me.Panel1.Controls.Add(Me._ctlLabel_267)
        Me.Panel1.Controls.Add(Me._ctlLabel_268)
        Me.Panel1.Controls.Add(Me._ctlLabel_269)
        Me.Panel1.Controls.Add(Me._ctlLabel_270)
        Me.Panel1.Controls.Add(Me._ctlLabel_271)
        Me.Panel1.Controls.Add(Me._ctlLabel_272)
        Me.Panel1.Controls.Add(Me._ctlLabel_273)
        Me.Panel1.Controls.Add(Me._ctlLabel_274)
        Me.Panel1.Controls.Add(Me._ctlLabel_275)
        Me.Panel1.Controls.Add(Me._ctlLabel_276)
        Me.Panel1.Controls.Add(Me._ctlLabel_277)
        Me.Panel1.Controls.Add(Me._ctlLabel_278)
        Me.Panel1.Controls.Add(Me._ctlLabel_279)
        Me.Panel1.Controls.Add(Me._ctlLabel_280)
        Me.Panel1.Controls.Add(Me._ctlLabel_281)
        Me.Panel1.Controls.Add(Me._ctlLabel_282)
        Me.Panel1.Controls.Add(Me._ctlLabel_283)
        Me.Panel1.Controls.Add(Me._ctlLabel_284)
        Me.Panel1.Controls.Add(Me._ctlLabel_285)
        Me.Panel1.Controls.Add(Me._ctlLabel_286)
        Me.Panel1.Controls.Add(Me._ctlLabel_287)
        Me.Panel1.Controls.Add(Me._ctlLabel_288)
        Me.Panel1.Controls.Add(Me._ctlLabel_289)
        Me.Panel1.Controls.Add(Me._ctlLabel_290)
        Me.Panel1.Controls.Add(Me._ctlLabel_291)
        Me.Panel1.Controls.Add(Me._ctlLabel_292)
        Me.Panel1.Controls.Add(Me._ctlLabel_293)
        Me.Panel1.Controls.Add(Me._ctlLabel_294)
        Me.Panel1.Controls.Add(Me._ctlLabel_295)
        Me.Panel1.Controls.Add(Me._ctlLabel_296)
        Me.Panel1.Controls.Add(Me._ctlLabel_297)
        Me.Panel1.Controls.Add(Me._ctlLabel_298)
        Me.Panel1.Controls.Add(Me._ctlLabel_299)
        Me.Panel1.Controls.Add(Me._ctlLabel_300)
        Me.Panel1.Controls.Add(Me._ctlLabel_301)
        Me.Panel1.Controls.Add(Me._ctlLabel_302)
        Me.Panel1.Controls.Add(Me._ctlLabel_303)
        Me.Panel1.Controls.Add(Me._ctlLabel_304)
        Me.Panel1.Controls.Add(Me._ctlLabel_305)
        Me.Panel1.Controls.Add(Me._ctlLabel_306)
        Me.Panel1.Controls.Add(Me._ctlLabel_307)
        Me.Panel1.Controls.Add(Me._ctlLabel_308)
        Me.Panel1.Controls.Add(Me._ctlLabel_309)
        Me.Panel1.Controls.Add(Me._ctlLabel_310)
        Me.Panel1.Controls.Add(Me._ctlLabel_311)
        Me.Panel1.Controls.Add(Me._ctlLabel_312)
        Me.Panel1.Controls.Add(Me._ctlLabel_313)
        Me.Panel1.Controls.Add(Me._ctlLabel_314)
        Me.Panel1.Controls.Add(Me._ctlLabel_315)
        Me.Panel1.Controls.Add(Me._ctlLabel_316)
        Me.Panel1.Controls.Add(Me._ctlLabel_317)
        Me.Panel1.Controls.Add(Me._ctlLabel_318)
        Me.Panel1.Controls.Add(Me._ctlLabel_319)
        Me.Panel1.Controls.Add(Me._ctlLabel_320)
        Me.Panel1.Controls.Add(Me._ctlLabel_321)
        Me.Panel1.Controls.Add(Me._ctlLabel_322)
        Me.Panel1.Controls.Add(Me._ctlLabel_323)
        Me.Panel1.Controls.Add(Me._ctlLabel_324)
        Me.Panel1.Controls.Add(Me._ctlLabel_325)
        Me.Panel1.Controls.Add(Me._ctlLabel_326)
        Me.Panel1.Controls.Add(Me._ctlLabel_327)
        Me.Panel1.Controls.Add(Me._ctlLabel_328)
        Me.Panel1.Controls.Add(Me._ctlLabel_329)
        Me.Panel1.Controls.Add(Me._ctlLabel_330)
        Me.Panel1.Controls.Add(Me._ctlLabel_331)
        Me.Panel1.Controls.Add(Me._ctlLabel_332)
        Me.Panel1.Controls.Add(Me._ctlLabel_333)
        Me.Panel1.Controls.Add(Me._ctlLabel_334)
        Me.Panel1.Controls.Add(Me._ctlLabel_335)
        Me.Panel1.Controls.Add(Me._ctlLabel_336)
        Me.Panel1.Controls.Add(Me._ctlLabel_337)
        Me.Panel1.Controls.Add(Me._ctlLabel_338)
        Me.Panel1.Controls.Add(Me._ctlLabel_339)
        Me.Panel1.Controls.Add(Me._ctlLabel_340)
        Me.Panel1.Controls.Add(Me._ctlLabel_341)
        Me.Panel1.Controls.Add(Me._ctlLabel_342)
        Me.Panel1.Controls.Add(Me._ctlLabel_343)
        Me.Panel1.Controls.Add(Me._ctlLabel_344)
        Me.Panel1.Controls.Add(Me._ctlLabel_345)
        Me.Panel1.Controls.Add(Me._ctlLabel_346)
        Me.Panel1.Controls.Add(Me._ctlLabel_347)
        Me.Panel1.Controls.Add(Me._ctlLabel_348)
        Me.Panel1.Controls.Add(Me._ctlLabel_349)
        Me.Panel1.Controls.Add(Me._ctlLabel_350)
        Me.Panel1.Controls.Add(Me._ctlLabel_351)
        Me.Panel1.Controls.Add(Me._ctlLabel_352)
        Me.Panel1.Controls.Add(Me._ctlLabel_353)
        Me.Panel1.Controls.Add(Me._ctlLabel_354)
        Me.Panel1.Controls.Add(Me._ctlLabel_355)
        Me.Panel1.Controls.Add(Me._ctlLabel_356)
        Me.Panel1.Controls.Add(Me._ctlLabel_357)
        Me.Panel1.Controls.Add(Me._ctlLabel_358)
        Me.Panel1.Controls.Add(Me._ctlLabel_359)
        Me.Panel1.Controls.Add(Me._ctlLabel_360)
        Me.Panel1.Controls.Add(Me._ctlLabel_361)
        Me.Panel1.Controls.Add(Me._ctlLabel_362)
        Me.Panel1.Controls.Add(Me._ctlLabel_363)
        Me.Panel1.Controls.Add(Me._ctlLabel_364)
        Me.Panel1.Controls.Add(Me._ctlLabel_365)
        Me.Panel1.Controls.Add(Me._ctlLabel_366)
        Me.Panel1.Controls.Add(Me._ctlLabel_367)
        Me.Panel1.Controls.Add(Me._ctlLabel_368)
        Me.Panel1.Controls.Add(Me._ctlLabel_369)
        Me.Panel1.Controls.Add(Me._ctlLabel_370)
        Me.Panel1.Controls.Add(Me._ctlLabel_371)
        Me.Panel1.Controls.Add(Me._ctlLabel_372)
        Me.Panel1.Controls.Add(Me._ctlLabel_373)
        Me.Panel1.Controls.Add(Me._ctlLabel_374)
        Me.Panel1.Controls.Add(Me._ctlLabel_375)
        Me.Panel1.Controls.Add(Me._ctlLabel_376)
        Me.Panel1.Controls.Add(Me._ctlLabel_377)
        Me.Panel1.Controls.Add(Me._ctlLabel_378)
        Me.Panel1.Controls.Add(Me._ctlLabel_379)
        Me.Panel1.Controls.Add(Me._ctlLabel_380)
        Me.Panel1.Controls.Add(Me._ctlLabel_381)
        Me.Panel1.Controls.Add(Me._ctlLabel_382)
        Me.Panel1.Controls.Add(Me._ctlLabel_383)
        Me.Panel1.Controls.Add(Me._ctlLabel_384)
        Me.Panel1.Controls.Add(Me._ctlLabel_385)
        Me.Panel1.Controls.Add(Me._ctlLabel_386)
        Me.Panel1.Controls.Add(Me._ctlLabel_387)
        Me.Panel1.Controls.Add(Me._ctlLabel_388)
        Me.Panel1.Controls.Add(Me._ctlLabel_389)
        Me.Panel1.Controls.Add(Me._ctlLabel_390)
        Me.Panel1.Controls.Add(Me._ctlLabel_391)
        Me.Panel1.Controls.Add(Me._ctlLabel_392)
        Me.Panel1.Controls.Add(Me._ctlLabel_393)
        Me.Panel1.Controls.Add(Me._ctlLabel_394)
        Me.Panel1.Controls.Add(Me._ctlLabel_395)
        Me.Panel1.Controls.Add(Me._ctlLabel_396)
        Me.Panel1.Controls.Add(Me._ctlLabel_397)
        Me.Panel1.Controls.Add(Me._ctlLabel_398)
        Me.Panel1.Controls.Add(Me._ctlLabel_399)
        Me.Panel1.Controls.Add(Me._ctlLabel_400)
        Me.Panel1.Controls.Add(Me._ctlLabel_401)
        Me.Panel1.Controls.Add(Me._ctlLabel_402)
        Me.Panel1.Controls.Add(Me._ctlLabel_403)
        Me.Panel1.Controls.Add(Me._ctlLabel_404)
        Me.Panel1.Controls.Add(Me._ctlLabel_405)
        Me.Panel1.Controls.Add(Me._ctlLabel_406)
        Me.Panel1.Controls.Add(Me._ctlLabel_407)
        Me.Panel1.Controls.Add(Me._ctlLabel_408)
        Me.Panel1.Controls.Add(Me._ctlLabel_409)
        Me.Panel1.Controls.Add(Me._ctlLabel_410)
        Me.Panel1.Controls.Add(Me._ctlLabel_411)
        Me.Panel1.Controls.Add(Me._ctlLabel_412)
        Me.Panel1.Controls.Add(Me._ctlLabel_413)
        Me.Panel1.Controls.Add(Me._ctlLabel_414)
        Me.Panel1.Controls.Add(Me._ctlLabel_415)
        Me.Panel1.Controls.Add(Me._ctlLabel_416)
        Me.Panel1.Controls.Add(Me._ctlLabel_417)
        Me.Panel1.Controls.Add(Me._ctlLabel_418)
        Me.Panel1.Controls.Add(Me._ctlLabel_419)
        Me.Panel1.Controls.Add(Me._ctlLabel_420)
        Me.Panel1.Controls.Add(Me._ctlLabel_421)
        Me.Panel1.Controls.Add(Me._ctlLabel_422)
        Me.Panel1.Controls.Add(Me._ctlLabel_423)
        Me.Panel1.Controls.Add(Me._ctlLabel_424)
        Me.Panel1.Controls.Add(Me._ctlLabel_425)
        Me.Panel1.Controls.Add(Me._ctlLabel_426)
        Me.Panel1.Controls.Add(Me._ctlLabel_427)
        Me.Panel1.Controls.Add(Me._ctlLabel_428)
        Me.Panel1.Controls.Add(Me._ctlLabel_429)
        Me.Panel1.Controls.Add(Me._ctlLabel_430)
        Me.Panel1.Controls.Add(Me._ctlLabel_432)
        Me.Panel1.Controls.Add(Me._ctlLabel_433)
        Me.Panel1.Controls.Add(Me._ctlLabel_442)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 990)
        Me.Panel1.TabIndex = 871
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me._ctlLabel_431)
        Me.Panel2.Controls.Add(Me.cmdSign)
        Me.Panel2.Controls.Add(Me.cmdNext)
        Me.Panel2.Location = New System.Drawing.Point(387, 937)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(141, 37)
        Me.Panel2.TabIndex = 564
        Me.Panel2.TabStop = True
        '
        '_ctlLabel_431
        '
        Me._ctlLabel_431.AutoSize = True
        Me._ctlLabel_431.BackColor = System.Drawing.Color.White
        Me._ctlLabel_431.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_431.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_431.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ctlLabel_431.Location = New System.Drawing.Point(7, 3)
        Me._ctlLabel_431.Name = "_ctlLabel_431"
        Me._ctlLabel_431.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_431.Size = New System.Drawing.Size(127, 10)
        Me._ctlLabel_431.TabIndex = 587
        Me._ctlLabel_431.Text = "AUTHORIZED REPRESENTATIVE"
        '
        'cmdSign
        '
        Me.cmdSign.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSign.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSign.Location = New System.Drawing.Point(4, 17)
        Me.cmdSign.Name = "cmdSign"
        Me.cmdSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSign.Size = New System.Drawing.Size(57, 20)
        Me.cmdSign.TabIndex = 565
        Me.cmdSign.Text = "Use Sign"
        Me.cmdSign.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(1, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(764, 1)
        Me.Label1.TabIndex = 672
        '
        '_ctlLine_217
        '
        Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        Me._ctlLine_217.Location = New System.Drawing.Point(2, 648)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(764, 1)
        Me._ctlLine_217.TabIndex = 815
        '
        'frmLiabCert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(4.0!, 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 1014)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Check_32)
        Me.Controls.Add(Me._Check_33)
        Me.Controls.Add(Me._Check_34)
        Me.Controls.Add(Me._Check_35)
        Me.Controls.Add(Me._ctlLabel_1)
        Me.Controls.Add(Me._ctlLabel_2)
        Me.Controls.Add(Me._ctlLabel_3)
        Me.Controls.Add(Me._ctlLabel_4)
        Me.Controls.Add(Me._ctlLabel_5)
        Me.Controls.Add(Me._ctlLabel_6)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLiabCert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "ACORD Certificate of Liability"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
