' Test classes run one after another: under Mono, libgdiplus fails now and then ("FontFamily could
' not be found") when two threads make forms and their fonts at the same time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
