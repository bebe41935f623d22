' The add-in keeps its state in module globals (g_doc, g_form, base.db's connection): one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
