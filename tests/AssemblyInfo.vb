' BExTrace, the registry and the current folder are process-wide: the test classes run one after
' another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
