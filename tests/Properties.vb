' The forms share GlobalVar and the registry: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
