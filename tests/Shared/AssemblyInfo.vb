' Forms share one message loop per thread and the programs keep shared state, so tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
