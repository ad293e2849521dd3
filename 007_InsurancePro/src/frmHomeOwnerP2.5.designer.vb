Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
	
	Public WithEvents _ctlLine_228 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_229 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_230 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_231 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_232 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_233 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_234 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_235 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_236 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_237 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_238 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_239 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_240 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_241 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_242 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_243 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_244 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_245 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_246 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_247 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_248 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_249 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_250 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_251 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_252 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_253 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_254 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_255 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_256 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_257 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_258 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_259 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLine_260 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_52 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_53 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_54 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_55 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_56 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_57 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_58 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_59 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_60 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_61 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_62 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_63 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_64 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_65 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_66 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_67 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_68 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_69 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_70 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_71 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_72 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_73 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_74 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_75 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_76 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_77 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_78 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_79 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_80 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_81 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_82 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_83 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_84 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_85 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_86 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_87 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_88 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_89 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_90 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_91 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_92 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_93 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_94 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_95 As System.Windows.Forms.Label
	
	Public WithEvents _ctlLabel_96 As System.Windows.Forms.Label
End Class
