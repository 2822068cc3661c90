' The forms share one thread and the program's module state, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
