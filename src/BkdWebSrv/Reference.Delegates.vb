Namespace BkdWebSrv

    ' One completion delegate per operation of evneLin, the type of its <Name>Completed event.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub searchnameCompletedEventHandler(ByVal sender As Object, ByVal e As searchnameCompletedEventArgs)

    ''' <summary>
    ''' Handlers get the raising object only as Object, so a handler shared by several proxies must
    ''' cast sender before using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RwDikCompletedEventHandler(ByVal sender As Object, ByVal e As RwDikCompletedEventArgs)

    ''' <summary>
    ''' A Delegate Sub returns nothing, so a handler cannot pass a value back to the code that
    ''' raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RwLatCompletedEventHandler(ByVal sender As Object, ByVal e As RwLatCompletedEventArgs)

    ''' <summary>
    ''' Several handlers can be attached to one event, and they run in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub EksekusiKonfCompletedEventHandler(ByVal sender As Object, ByVal e As EksekusiKonfCompletedEventArgs)

    ''' <summary>
    ''' If one attached handler throws, the handlers after it do not run, and the exception goes
    ''' back to the code that raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub carikartuCompletedEventHandler(ByVal sender As Object, ByVal e As carikartuCompletedEventArgs)

    ''' <summary>
    ''' Visual Basic ignores case in names, so a new delegate whose name differs from one of these
    ''' only in letter case would clash.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RekapDikCompletedEventHandler(ByVal sender As Object, ByVal e As RekapDikCompletedEventArgs)

    ''' <summary>
    ''' The args class named for e must match the event's args type exactly, so renaming one means
    ''' renaming the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RekapLatCompletedEventHandler(ByVal sender As Object, ByVal e As RekapLatCompletedEventArgs)

    ''' <summary>
    ''' Passing e ByVal stops a handler from replacing the caller's args object, but the object it
    ''' refers to is still shared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RekapSkorCompletedEventHandler(ByVal sender As Object, ByVal e As RekapSkorCompletedEventArgs)

    ''' <summary>
    ''' Through relaxed delegate conversion, a method with no parameters can still be bound to this
    ''' type with Handles or AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RumpunDikCompletedEventHandler(ByVal sender As Object, ByVal e As RumpunDikCompletedEventArgs)

    ''' <summary>
    ''' A handler whose e parameter is declared as a base type of the args class also binds, because
    ''' Visual Basic allows that widening.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub UnitorCompletedEventHandler(ByVal sender As Object, ByVal e As UnitorCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler detaches a handler only when it is given the same method on the same instance
    ''' that was added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub OtoritasCompletedEventHandler(ByVal sender As Object, ByVal e As OtoritasCompletedEventArgs)

    ''' <summary>
    ''' A lambda added with AddHandler can be removed later only if the delegate it produced is kept
    ''' in a variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub MenuCompletedEventHandler(ByVal sender As Object, ByVal e As MenuCompletedEventArgs)

    ''' <summary>
    ''' GeneratedCodeAttribute marks the type as tool output, and code analysis tools commonly skip
    ''' their warnings for such code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub PenggunaCompletedEventHandler(ByVal sender As Object, ByVal e As PenggunaCompletedEventArgs)

    ''' <summary>
    ''' Because this type is Public, other assemblies that reference this one can see it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub tabelpnsCompletedEventHandler(ByVal sender As Object, ByVal e As tabelpnsCompletedEventArgs)

    ''' <summary>
    ''' No type can inherit from a delegate type, because Visual Basic makes each one sealed and
    ''' derives it from MulticastDelegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub rwJabatanCompletedEventHandler(ByVal sender As Object, ByVal e As rwJabatanCompletedEventArgs)

    ''' <summary>
    ''' With a WithEvents field holding the proxy, a method with a matching signature can use a
    ''' Handles clause that names the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub rwPangkatCompletedEventHandler(ByVal sender As Object, ByVal e As rwPangkatCompletedEventArgs)

    ''' <summary>
    ''' Every handler of this type receives the same e instance, so a change that one handler makes
    ''' is seen by the next.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub istriCompletedEventHandler(ByVal sender As Object, ByVal e As istriCompletedEventArgs)

    ''' <summary>
    ''' An event of this type is Nothing until a handler is attached, and RaiseEvent then does
    ''' nothing and raises no error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub anakCompletedEventHandler(ByVal sender As Object, ByVal e As anakCompletedEventArgs)

    ''' <summary>
    ''' Handlers run on whatever thread invokes the delegate, so changing form controls from another
    ''' thread needs Invoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub ortuCompletedEventHandler(ByVal sender As Object, ByVal e As ortuCompletedEventArgs)

    ''' <summary>
    ''' Delegates of this type can be joined with Delegate.Combine and separated with
    ''' Delegate.Remove.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub UserCompletedEventHandler(ByVal sender As Object, ByVal e As UserCompletedEventArgs)

    ''' <summary>
    ''' Calling Invoke on a variable of this type that is Nothing throws NullReferenceException,
    ''' which RaiseEvent avoids.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub DukPnsCompletedEventHandler(ByVal sender As Object, ByVal e As DukPnsCompletedEventArgs)

    ''' <summary>
    ''' GetInvocationList returns each attached handler, so a caller can run them one at a time and
    ''' catch each one's errors separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpTabelCompletedEventHandler(ByVal sender As Object, ByVal e As SkpTabelCompletedEventArgs)

    ''' <summary>
    ''' A delegate bound to an instance method keeps that object alive for as long as the delegate
    ''' is referenced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpKontrakCompletedEventHandler(ByVal sender As Object, ByVal e As SkpKontrakCompletedEventArgs)

    ''' <summary>
    ''' Only the signature matters for binding, so any Sub that takes an Object and this args type
    ''' fits, whatever its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpKontrakDetilCompletedEventHandler(ByVal sender As Object, ByVal e As SkpKontrakDetilCompletedEventArgs)

    ''' <summary>
    ''' The parameter names sender and e do not limit the names a handler gives its own parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpTugasCompletedEventHandler(ByVal sender As Object, ByVal e As SkpTugasCompletedEventArgs)

    ''' <summary>
    ''' Attaching the same handler twice makes it run twice on each raise, and one RemoveHandler
    ''' removes only one of those copies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpPrilakuCompletedEventHandler(ByVal sender As Object, ByVal e As SkpPrilakuCompletedEventArgs)

    ''' <summary>
    ''' Both Shared and instance methods can be bound; a delegate bound to a Shared method has no
    ''' target object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub SkpTgsTamCompletedEventHandler(ByVal sender As Object, ByVal e As SkpTgsTamCompletedEventArgs)

    ''' <summary>
    ''' AddressOf creates an instance of this type implicitly wherever the target type is known, as
    ''' it is in AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub UniversitasCompletedEventHandler(ByVal sender As Object, ByVal e As UniversitasCompletedEventArgs)

    ''' <summary>
    ''' A Sub lambda with two parameters converts to this type, so a short handler can be written
    ''' inline.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub IzinBelajarCompletedEventHandler(ByVal sender As Object, ByVal e As IzinBelajarCompletedEventArgs)

    ''' <summary>
    ''' Code outside this namespace must import it or qualify the name to use this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RefJabStrCompletedEventHandler(ByVal sender As Object, ByVal e As RefJabStrCompletedEventArgs)

    ''' <summary>
    ''' Invoking a delegate of this type calls its handlers one after another, and the caller waits
    ''' until all of them have returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RefGolruCompletedEventHandler(ByVal sender As Object, ByVal e As RefGolruCompletedEventArgs)

    ''' <summary>
    ''' Catching exceptions inside each handler stops one failing handler from blocking the others
    ''' attached to the same event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub RefEselonCompletedEventHandler(ByVal sender As Object, ByVal e As RefEselonCompletedEventArgs)

    ''' <summary>
    ''' Delegates cannot be changed, so each add or remove produces a new delegate instance instead
    ''' of altering the old one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub pnsLP2PCompletedEventHandler(ByVal sender As Object, ByVal e As pnsLP2PCompletedEventArgs)

    ''' <summary>
    ''' Because delegates cannot be changed, a copy taken before invoking keeps its handler list
    ''' even if handlers are removed meanwhile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub EmpatPuluhCompletedEventHandler(ByVal sender As Object, ByVal e As EmpatPuluhCompletedEventArgs)

    ''' <summary>
    ''' Event declarations that name this type take their parameter list from it, so changing this
    ''' signature changes every such event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")> _
    Public Delegate Sub EnamLimaCompletedEventHandler(ByVal sender As Object, ByVal e As EnamLimaCompletedEventArgs)

End Namespace
