Imports Xunit

' 画面のテストはひとつの UI スレッドを順に使う
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
