' The tests drive one program window at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
