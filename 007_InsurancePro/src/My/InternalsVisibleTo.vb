' The desktop's tests (tests/007_InsurancePro.Tests) reach its Friend classes: the server settings and the screens.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("InsurancePro.Tests")>
