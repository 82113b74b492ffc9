' Test collections run one after another: Mono's class loader has crashed the test host when
' several collections loaded the part assemblies at the same time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
