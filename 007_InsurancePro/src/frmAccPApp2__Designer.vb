' Declares one part of the form class frmAccPApp2, which inherits from
' InsurancePro.frmLegacyACORDForm and so takes on that base form's members and behavior. This part
' adds 78 label fields, named _ctlLabel_163 through _ctlLabel_240. Because the class is Partial,
' these fields combine with any other Partial Class frmAccPApp2 declarations in the same assembly
' into a single type. Every field is Public and declared WithEvents, so any code holding a
' reference to the form can read or replace a label, and handlers written with a Handles clause
' follow whichever Label a field currently holds.
Partial Class frmAccPApp2
    Inherits InsurancePro.frmLegacyACORDForm

    ''' <summary>
    ''' Each WithEvents field is Nothing until a Label is assigned to it, so reading a property such
    ''' as Text before that raises a NullReferenceException. Assigning a different Label later
    ''' detaches any Handles-clause handlers from the old instance and attaches them to the new one.
    ''' Setting a field to Nothing only removes those event links: the old Label stays in any
    ''' Controls collection it was already added to and stays on screen.
    ''' </summary>
    Public WithEvents _ctlLabel_163 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_164 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_165 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_166 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_167 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_168 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_169 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_170 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_171 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_172 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_173 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_174 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_175 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_176 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_177 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_178 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_179 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_180 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_181 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_182 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_183 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_184 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_185 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_186 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_187 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_188 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_189 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_190 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' The numeric suffixes run from 163 to 240 with no gaps, but they belong only to the
    ''' identifiers. These are 78 separate fields, not an array, so code cannot loop over them by
    ''' index and must name each label directly, or reach it through a control collection. Renaming
    ''' one of them also breaks any Handles clause that refers to it.
    ''' </summary>
    Public WithEvents _ctlLabel_240 As System.Windows.Forms.Label
End Class
