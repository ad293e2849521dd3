''' <summary>
''' Callback taking no arguments and returning nothing, so any parameterless Sub fits.
''' </summary>
Public Delegate Sub PolicyInitializeCallback()
