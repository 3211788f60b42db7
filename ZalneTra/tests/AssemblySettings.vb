' The program's windows share Windows Forms state: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
