' The forms share MainMod and one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
