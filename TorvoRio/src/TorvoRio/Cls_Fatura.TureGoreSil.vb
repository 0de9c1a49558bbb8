' Four Friend Subs on Cls_Fatura run the same sequence, each driven by a Long e. Each derives a
' number from e into the shared ElleFen.SelectionLoader.dpd and passes it to IslemKaydet. It then
' gets a DataSet from BuilderSettings.SplitMenu over a StubList.SplitMenu result that includes
' DeviceResolver.SplitMenu(e), and hands values read from that DataSet to the SelectionLoader
' members don, dol, dom and doj. Every value comes through a chain that starts at
' OptionsManager.SplitMenu(ds) and ends in a NetworkQueue or Selection conversion. Order matters:
' dpd is written before IslemKaydet reads it, and the per-row work on don finishes before any dol,
' dom or doj call.
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO
Imports System.Drawing.Printing


Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Runs the shared sequence with its own per-row and doj calls. Each row goes to
    ''' StubManager.SplitMenu with its converted field picked by NodeService key 78174, and the doj
    ''' value goes to ProjectDictionary.SplitMenu. ClearContext, BuildActivator and DisableSolution
    ''' use TreeNodeAttribute with key 78225 and AssistantQueue instead. The argument e is used
    ''' twice, for SonNumaraGetir and for the DataSet request.
    ''' </summary>
    Friend Sub SplitMenu(ByVal e As Long)

        ' dpd is a member of ElleFen.SelectionLoader, not a local, so it holds whatever the last
        ' of these four subs wrote. It must be set here because IslemKaydet on the next line reads
        ' it.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ' Apart from their IconSet lookups, the four subs' IslemKaydet calls differ only in the
        ' first NodeService key. The second key, 59291, is the same one given to SonNumaraGetir
        ' above.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(229147), ElleFen.NodeService.SplitMenu(59291), ElleFen.IconSet.SplitMenu(77468), ElleFen.IconSet.SplitMenu(77472), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Only the DataSet returned here is read below. It comes from BuilderSettings.SplitMenu
        ' applied to a StubList.SplitMenu result that places DeviceResolver.SplitMenu(e) between
        ' two NodeService values.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        ' Read once, outside the loop, so the index given to PartitionInvoker.SplitMenu is an
        ' IconSet value rather than i. The key that picks it, 46091, is the same key passed with
        ' it later to StoreContext, FunctionOptions and ComponentLayout.
        Dim parametresonekran As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77476))), ElleFen.IconSet.SplitMenu(77480)), ElleFen.NodeService.SplitMenu(46091)))
        ' Built the same way as parametresonekran but under key 229124, which reappears with it in
        ' the ConnectionStack, MenuItem and PathProvider calls. Both values are fixed before the
        ' loop, so nothing the loop does changes them.
        Dim parametresag As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77484))), ElleFen.IconSet.SplitMenu(77488)), ElleFen.NodeService.SplitMenu(229124)))
        ' sonSatir is the inclusive end of the loop, because For ... To visits its end value. For
        ' example, if the subtraction gave 4 and the loop started at 0 with step 1, indices 0
        ' through 4 would be visited, five passes.
        Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77492)))) - ElleFen.IconSet.SplitMenu(77496)
        ' Start, end and step are evaluated once before the first pass, as in any VB For loop.
        ' With a positive step and sonSatir below the start, the body never runs and only the
        ' calls after Next take effect.
        For i As Integer = ElleFen.IconSet.SplitMenu(77500) To sonSatir Step ElleFen.IconSet.SplitMenu(77520)
            ' For index i, don receives the value picked by key 16251 together with that same key.
            ' It also receives a Selection.SplitMenu conversion of the value picked by key 78174
            ' from the same index, and a Boolean made by testing an IconSet value against zero.
            ElleFen.StubManager.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77504))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77508))), i), ElleFen.NodeService.SplitMenu(78174))), ElleFen.IconSet.SplitMenu(77512) <> 0)
            ' EmulatorTree.SplitMenu follows on the same don for the same i, so both calls for one
            ' index finish before the next index starts. Key 77973 both picks the value and
            ' travels with it.
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77516))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next
        ' Once the loop ends, dol and dom each receive their parameter under a key other than the
        ' one it was read with (229932 and 229981). These calls come before the later calls that
        ' reuse the reading keys.
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229981))
        ' doj receives the value picked by key 62166 and the key 8725. It also gets
        ' RegistryQueue.SplitMenu combining nextVersion with a Selection conversion of the value
        ' picked by 58310, plus a Boolean from an IconSet value tested against zero.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77524))), ElleFen.IconSet.SplitMenu(77528)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77532))), ElleFen.IconSet.SplitMenu(77536)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77540) <> 0)
        ' ActionType.SplitMenu runs on doj only after the ProjectDictionary call above. It pairs
        ' the value picked by key 62254 with that same key.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77544))), ElleFen.IconSet.SplitMenu(77548)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ' From here the dol and dom calls interleave, each pairing its parameter with the key it
        ' was read under: parametresonekran with 46091 and parametresag with 229124.
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ' FunctionOptions and ComponentLayout repeat the dol pairing used by StoreContext. These
        ' six closing calls run in the same order in all four subs.
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ' The Sub returns nothing. dpd on SelectionLoader is the only value it assigns outside its
        ' own locals.
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))

    End Sub


    ''' <summary>
    ''' Same sequence as SplitMenu, but each row goes to TreeNodeAttribute.SplitMenu with its
    ''' converted field picked by key 78225, and the doj value goes to AssistantQueue.SplitMenu. Its
    ''' IslemKaydet call is told apart by the first NodeService key, 230030.
    ''' </summary>
    Friend Sub ClearContext(ByVal e As Long)
        ' Overwrites the shared dpd exactly as SplitMenu does, using the same two NodeService
        ' keys.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230030), ElleFen.NodeService.SplitMenu(59291), ElleFen.IconSet.SplitMenu(77552), ElleFen.IconSet.SplitMenu(77556), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' As in SplitMenu, the DataSet request is built from e, so the loop bound and both
        ' parameters below are read from data fetched for this e.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        Dim parametresonekran As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77560))), ElleFen.IconSet.SplitMenu(77564)), ElleFen.NodeService.SplitMenu(46091)))
        Dim parametresag As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77568))), ElleFen.IconSet.SplitMenu(77572)), ElleFen.NodeService.SplitMenu(229124)))
        ' Same bound rule as SplitMenu: the ClientType.SplitMenu result minus an IconSet value
        ' gives the last index, included.
        Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77576)))) - ElleFen.IconSet.SplitMenu(77580)
        ' Bounds and step are fixed at entry. A sonSatir below the start with a positive step
        ' skips straight to the dol and dom calls.
        For i As Integer = ElleFen.IconSet.SplitMenu(77584) To sonSatir Step ElleFen.IconSet.SplitMenu(77604)
            ' Unlike SplitMenu, the per-row call is TreeNodeAttribute.SplitMenu and its converted
            ' field is picked by key 78225. The remaining arguments match.
            ElleFen.TreeNodeAttribute.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77588))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77592))), i), ElleFen.NodeService.SplitMenu(78225))), ElleFen.IconSet.SplitMenu(77596) <> 0)
            ' EmulatorTree.SplitMenu is called exactly as in SplitMenu, after TreeNodeAttribute
            ' for the same i.
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77600))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229981))
        ' AssistantQueue.SplitMenu takes the place of ProjectDictionary.SplitMenu, with the same
        ' kind of arguments, including RegistryQueue.SplitMenu over nextVersion.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77608))), ElleFen.IconSet.SplitMenu(77612)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77616))), ElleFen.IconSet.SplitMenu(77620)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77624) <> 0)
        ' ActionType then follows on doj as in SplitMenu, so its call comes after the
        ' AssistantQueue call in every case.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77628))), ElleFen.IconSet.SplitMenu(77632)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ' The closing dol and dom calls match SplitMenu in order and keys.
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
    End Sub

    ''' <summary>
    ''' Identical to ClearContext apart from the first NodeService key given to IslemKaydet (230089)
    ''' and the IconSet lookups. A change to the shared sequence has to be repeated in all four subs
    ''' to keep them matching.
    ''' </summary>
    Friend Sub BuildActivator(ByVal e As Long)
        ' Overwrites dpd like the other subs, so a value left there by an earlier call does not
        ' survive this one.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ' Key 230089 is what distinguishes this sub's IslemKaydet call from ClearContext's and
        ' DisableSolution's.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230089), ElleFen.NodeService.SplitMenu(59291), ElleFen.IconSet.SplitMenu(77636), ElleFen.IconSet.SplitMenu(77640), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The DataSet is requested from e exactly as in ClearContext.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        Dim parametresonekran As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77644))), ElleFen.IconSet.SplitMenu(77648)), ElleFen.NodeService.SplitMenu(46091)))
        Dim parametresag As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77652))), ElleFen.IconSet.SplitMenu(77656)), ElleFen.NodeService.SplitMenu(229124)))
        Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77660)))) - ElleFen.IconSet.SplitMenu(77664)
        ' Runs from an IconSet start to sonSatir inclusive. Its bounds are evaluated once, as in
        ' the other subs.
        For i As Integer = ElleFen.IconSet.SplitMenu(77668) To sonSatir Step ElleFen.IconSet.SplitMenu(77688)
            ' Per-row call on don through TreeNodeAttribute with key 78225, matching ClearContext.
            ElleFen.TreeNodeAttribute.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77672))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77676))), i), ElleFen.NodeService.SplitMenu(78225))), ElleFen.IconSet.SplitMenu(77680) <> 0)
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77684))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229981))
        ' doj receives its value through AssistantQueue.SplitMenu, not ProjectDictionary. The
        ' nextVersion combination via RegistryQueue is the same.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77692))), ElleFen.IconSet.SplitMenu(77696)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77700))), ElleFen.IconSet.SplitMenu(77704)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77708) <> 0)
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77712))), ElleFen.IconSet.SplitMenu(77716)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ' Each closing call pairs a parameter with the key it was read under.
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
    End Sub



    ''' <summary>
    ''' Same as ClearContext and BuildActivator except for the IslemKaydet key 230154 and the
    ''' IconSet lookups.
    ''' </summary>
    Friend Sub DisableSolution(ByVal e As Long)
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ' The first NodeService key, 230154, is the only argument here besides the IconSet values
        ' that differs from the other subs.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230154), ElleFen.NodeService.SplitMenu(59291), ElleFen.IconSet.SplitMenu(77720), ElleFen.IconSet.SplitMenu(77724), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The DataSet depends on e through DeviceResolver.SplitMenu, as in the other three subs.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        Dim parametresonekran As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77728))), ElleFen.IconSet.SplitMenu(77732)), ElleFen.NodeService.SplitMenu(46091)))
        Dim parametresag As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77736))), ElleFen.IconSet.SplitMenu(77740)), ElleFen.NodeService.SplitMenu(229124)))
        Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77744)))) - ElleFen.IconSet.SplitMenu(77748)
        ' Bounds and step are evaluated once. Rows between the IconSet start and sonSatir are
        ' visited in step order.
        For i As Integer = ElleFen.IconSet.SplitMenu(77752) To sonSatir Step ElleFen.IconSet.SplitMenu(77772)
            ' Uses TreeNodeAttribute with key 78225 per row, like ClearContext and BuildActivator.
            ElleFen.TreeNodeAttribute.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77756))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77760))), i), ElleFen.NodeService.SplitMenu(78225))), ElleFen.IconSet.SplitMenu(77764) <> 0)
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77768))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229981))
        ' Feeds doj through AssistantQueue.SplitMenu, with nextVersion combined via RegistryQueue
        ' and a Boolean from an IconSet value tested against zero.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77776))), ElleFen.IconSet.SplitMenu(77780)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77784))), ElleFen.IconSet.SplitMenu(77788)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77792) <> 0)
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(77796))), ElleFen.IconSet.SplitMenu(77800)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, parametresonekran, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
        ' Last call of the sequence, on dom with parametresag under its reading key 229124,
        ' matching the other three subs.
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, parametresag, ElleFen.NodeService.SplitMenu(229124))
    End Sub
End Class
End Namespace
