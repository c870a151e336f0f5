' The tests share one database (curricula_db), so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
