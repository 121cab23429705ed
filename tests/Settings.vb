' The forms share Application.OpenForms and the stand-in's port: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
