' The tests share the program's globals and one UI thread, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
