' FormBiko.GcTextBiko is Friend: the other service input screens (YJcsvn00, QuateVo) edit remarks through it.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("YJcsvn00")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("QuateVo")>
