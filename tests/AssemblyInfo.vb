' The forms share one user-interface thread: no two tests run at once.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
