' The forms live on one UI thread; the tests take turns on it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
