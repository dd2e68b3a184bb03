' The licence state of DtaFile is shared by the whole process, and the trial box is modal:
' the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
