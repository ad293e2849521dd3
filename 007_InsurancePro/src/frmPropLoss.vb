' Declares 79 Label fields, numbered 173 through 251, as one part of the partial class
' frmPropLoss, which inherits frmLegacyACORDForm. Each field is Public and declared WithEvents, so
' its events can be handled through Handles clauses and it can be reached from outside the form.
' Every field holds Nothing until some code assigns a Label to it. Option Strict Off allows late
' binding and implicit narrowing conversions in this file, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Partial Friend Class frmPropLoss
	Inherits InsurancePro.frmLegacyACORDForm
	
	''' <summary>
	''' Because the field is WithEvents, any method in the class that names it in a Handles clause
	''' is attached to the Label's events when a Label is assigned. Reassigning the field detaches
	''' those handlers from the old Label and attaches them to the new one.
	''' </summary>
	Public WithEvents _ctlLine_173 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_174 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_175 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_176 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_177 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_178 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_179 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_180 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_181 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_182 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_183 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_184 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_185 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_186 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_187 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_188 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_189 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_190 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_191 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_192 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_193 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_194 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_195 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_196 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_197 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_198 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_199 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_200 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_201 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_202 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_203 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_204 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_205 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_206 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_207 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_208 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_209 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_210 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_211 As System.Windows.Forms.Label
	''' <summary>
	''' Public access lets any code holding a frmPropLoss reference read these labels or replace
	''' them outright. A replacement is not added to the form's Controls collection by this
	''' assignment alone, but its WithEvents handlers still move with it.
	''' </summary>
	Public WithEvents _ctlLine_212 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_213 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_214 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_215 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_216 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_217 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_218 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_219 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_220 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_221 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_222 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_223 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_224 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_225 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_226 As System.Windows.Forms.Label
	Public WithEvents _ctlLine_227 As System.Windows.Forms.Label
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
	''' <summary>
	''' This field ends an unbroken run of numbers from 173 to 251. All parts of a partial class
	''' merge into one type, so none of these field names may be declared again in another part of
	''' frmPropLoss or the code will not compile.
	''' </summary>
	Public WithEvents _ctlLine_251 As System.Windows.Forms.Label
End Class
