' The tests show WinForms forms, which Mono's X11 driver takes one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
