' The tests show forms and bind port 4816 on the loopback network: one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
