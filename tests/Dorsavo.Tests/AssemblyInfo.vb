' One program runs for all tests: they take turns on its window.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
