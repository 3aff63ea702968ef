' The forms share the thread's default instances and one display: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
