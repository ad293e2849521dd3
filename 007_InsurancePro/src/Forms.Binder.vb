' Declares, as one part of the partial class frmBinder, seventy-eight Label fields numbered 190
' through 267 without a gap, on a form that inherits frmLegacyACORDForm. Each field is Public, so
' code outside the class can read or replace it. Each is also WithEvents, so any method in the
' class can subscribe to that label's events with a Handles clause rather than with AddHandler
' calls.
Partial Friend Class frmBinder
    Inherits frmLegacyACORDForm

    ''' <summary>
    ''' A WithEvents field compiles to a property. Assigning a different Label here unhooks every
    ''' Handles-clause handler from the old instance and hooks it to the new one. Until something
    ''' assigns the field, it holds Nothing, and any member access on it throws a
    ''' NullReferenceException.
    ''' </summary>
    Public WithEvents _ctlLabel_190 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because every field is Public, outside code can swap in a new label. That swap goes through
    ''' the same event rewiring, but assigning a field does not add the new label to any Controls
    ''' collection, so it is not shown until it is added.
    ''' </summary>
    Public WithEvents _ctlLabel_191 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_192 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_193 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_194 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_195 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_196 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_197 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_198 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_199 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_200 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_201 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_202 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_203 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_204 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_205 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_206 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_207 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_208 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_209 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_210 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_211 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_212 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_213 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_214 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_215 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_216 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_217 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_218 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_219 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_220 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_221 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_222 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_223 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_224 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_225 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_226 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_227 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_228 As System.Windows.Forms.Label
    ''' <summary>
    ''' Renaming one of these fields also means changing every Handles clause and every reference
    ''' that uses the old name. Event wiring is bound to the field name, not to the control object.
    ''' </summary>
    Public WithEvents _ctlLabel_229 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_230 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_231 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_232 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_233 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_234 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_235 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_236 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_237 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_238 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_239 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_240 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_241 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_242 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' This is the last field in the run. The numbers exist only in the names, so the order of
    ''' these declarations sets neither tab order nor placement on the form. Those come from each
    ''' label's TabIndex and Location.
    ''' </summary>
    Public WithEvents _ctlLabel_267 As System.Windows.Forms.Label

End Class
