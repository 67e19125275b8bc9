' WinForms under Mono is not safe with tests running in parallel.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
