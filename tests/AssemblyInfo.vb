' The tests share the program's module state (Define's arrays, the default form instances) and one
' serial port, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
