' Deux tests WinForms en même temps font planter l'hôte de test sous Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
