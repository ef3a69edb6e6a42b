' The tests share the settings file, the database folder and Mono's one display connection: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
