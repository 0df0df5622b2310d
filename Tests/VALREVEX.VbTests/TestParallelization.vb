' The VB tests build WinForms controls and windows; run on several test threads at once, they
' crash Mono's drawing library (SIGSEGV in libgdiplus/pango), so the assembly runs its test
' classes one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
