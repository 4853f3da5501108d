' The forms share one thread and the program's globals, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
