' The process tests share one X display and find windows by name: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
