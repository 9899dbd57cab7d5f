' The forms share one X display and My.Forms' default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
