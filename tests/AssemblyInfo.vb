' Every screen is one shared Windows Forms instance, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
