Partial Class frmCancelReq
    Inherits InsurancePro.frmLegacyACORDForm
    
    Public WithEvents _ctlLabel_243 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_244 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_245 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_246 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_247 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_248 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_249 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_250 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_251 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_252 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_253 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_254 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_255 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_256 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_257 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_258 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_259 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_260 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_261 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_262 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_263 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_264 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_265 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_266 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_267 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_268 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_269 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_270 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_271 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_272 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_273 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_274 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_275 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_276 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_277 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_278 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_279 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_280 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_281 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_282 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_283 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_284 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_285 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_286 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_287 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_288 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_289 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_290 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_291 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_292 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_293 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_294 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_295 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_296 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_297 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_298 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_299 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_300 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_301 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_302 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_303 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_304 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_305 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_306 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_307 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_308 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_309 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_310 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_311 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_312 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_313 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_314 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_315 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_316 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_317 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_318 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_319 As System.Windows.Forms.Label
    
    Public WithEvents _ctlLabel_320 As System.Windows.Forms.Label
End Class
