' The tests share the settings file and the stand-ins' ports, so they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
