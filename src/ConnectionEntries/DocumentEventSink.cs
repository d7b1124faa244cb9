/*
 * Receives document and window event callbacks through the IDocumentEvents interface and relays
 * each one to a matching public delegate field. The owner assigns the delegates it wants, then
 * registers the sink with the event source and keeps the returned cookie in AdviseCookie so it can
 * unregister later. Every callback method follows the same pattern. If its delegate is null the
 * call returns and does nothing. Otherwise the arguments pass through unchanged, ref arguments
 * included, so anything the handler writes to them reaches whoever raised the callback.
 */
using System.Runtime.InteropServices;
using System.Windows.Forms;
using WindowActivateEvents;
namespace ConnectionEntries
{
	using xf9pwPkNrKMxHgBClQm2;
	using DocumentEvents2;
	using DocumentEvents4;
	using Interop.DocumentEvents2;
	/// <summary>
	/// ComVisible lets COM callers reach this class, and ClassInterfaceType.None stops an automatic
	/// class interface from being generated. COM therefore sees only the interfaces the class
	/// implements, here IDocumentEvents.
	/// </summary>
	[ComVisible( true )]
	[ClassInterface( ClassInterfaceType.None )]
	public sealed class DocumentEventSink : IDocumentEvents
	{
		/// <summary>
		/// There is one public delegate per callback, and leaving a field null makes its event a
		/// no-op. These are plain fields, not events, so assigning with = replaces any earlier
		/// handler, while += combines handlers into a multicast delegate that runs them in order.
		/// </summary>
		public MailMergeDataSourceValidate2Delegate MailMergeDataSourceValidate2Handler;
		public EPostageInsertExDelegate EPostageInsertExHandler;
		public DocumentSyncDelegate DocumentSyncHandler;
		public XmlValidationErrorDelegate XmlValidationErrorHandler;
		public XmlSelectionChangeDelegate XmlSelectionChangeHandler;
		public WindowSizeDelegate WindowSizeHandler;
		public MailMergeWizardStateChangeDelegate MailMergeWizardStateChangeHandler;
		public MailMergeWizardSendToCustomDelegate MailMergeWizardSendToCustomHandler;
		public MailMergeDataSourceValidateDelegate MailMergeDataSourceValidateHandler;
		public MailMergeDataSourceLoadDelegate MailMergeDataSourceLoadHandler;
		public MailMergeBeforeRecordMergeDelegate MailMergeBeforeRecordMergeHandler;
		public MailMergeBeforeMergeDelegate MailMergeBeforeMergeHandler;
		public MailMergeAfterRecordMergeDelegate MailMergeAfterRecordMergeHandler;
		public MailMergeAfterMergeDelegate MailMergeAfterMergeHandler;
		public EPostageInsertDelegate EPostageInsertHandler;
		public EPostagePropertyDialogDelegate EPostagePropertyDialogHandler;
		public WindowBeforeDoubleClickDelegate WindowBeforeDoubleClickHandler;
		public WindowBeforeRightClickDelegate WindowBeforeRightClickHandler;
		public WindowSelectionChangeDelegate WindowSelectionChangeHandler;
		public WindowDeactivateDelegate WindowDeactivateHandler;
		/// <summary>
		/// Unlike the fields around it, this one is typed DocumentWindowEventHandler rather than a
		/// delegate named after its callback, so code that wires WindowActivate must supply that
		/// type.
		/// </summary>
		public DocumentWindowEventHandler WindowActivateHandler;
		public NewDocumentDelegate NewDocumentHandler;
		public DocumentBeforeSaveDelegate DocumentBeforeSaveHandler;
		public DocumentBeforePrintDelegate DocumentBeforePrintHandler;
		public DocumentBeforeCloseDelegate DocumentBeforeCloseHandler;
		public DocumentOpenDelegate DocumentOpenHandler;
		public DocumentChangeDelegate DocumentChangeHandler;
		public QuitDelegate QuitHandler;
		public StartupDelegate StartupHandler;
		/// <summary>
		/// The cookie Advise returned for this sink, which Unadvise takes back; nothing in this class
		/// reads it, and it starts at zero.
		/// </summary>
		public int AdviseCookie = 0;
		/// <summary>
		/// With no handler, handled keeps whatever value the caller passed in. With a handler,
		/// whatever it assigns is written back through the ref.
		/// </summary>
		public void MailMergeDataSourceValidate2( Document document, ref bool handled )
		{
			if ( MailMergeDataSourceValidate2Handler != null )
				MailMergeDataSourceValidate2Handler( document, ref handled );
		}
		/// <summary>
		/// All ten value arguments reach the handler in the same order. Only cancel is passed by
		/// ref, so it is the one way a handler can report back.
		/// </summary>
		public void EPostageInsertEx( Document document, int deliveryStart, int deliveryEnd, int returnStart, int returnEnd, int width, int height, string printerName, string paperFeed, bool print, ref bool cancel )
		{
			if ( EPostageInsertExHandler != null )
				EPostageInsertExHandler( document, deliveryStart, deliveryEnd, returnStart, returnEnd, width, height, printerName, paperFeed, print, ref cancel );
		}
		public void DocumentSync( Document document, DocumentSyncState syncState )
		{
			if ( DocumentSyncHandler != null )
				DocumentSyncHandler( document, syncState );
		}
		public void XMLValidationError( XmlNode node )
		{
			if ( XmlValidationErrorHandler != null )
				XmlValidationErrorHandler( node );
		}
		/// <summary>
		/// reason is passed by ref, so a handler may overwrite it and the caller reads the new
		/// value after this method returns.
		/// </summary>
		public void XMLSelectionChange( Window window, XmlNode oldNode, XmlNode newNode, ref int reason )
		{
			if ( XmlSelectionChangeHandler != null )
				XmlSelectionChangeHandler( window, oldNode, newNode, ref reason );
		}
		public void WindowSize( Document document, IWindow window )
		{
			if ( WindowSizeHandler != null )
				WindowSizeHandler( document, window );
		}
		/// <summary>
		/// fromState, toState and handled are all passed by ref, so a handler can change any of
		/// them before they return to the caller.
		/// </summary>
		public void MailMergeWizardStateChange( Document document, ref int fromState, ref int toState, ref bool handled )
		{
			if ( MailMergeWizardStateChangeHandler != null )
				MailMergeWizardStateChangeHandler( document, ref fromState, ref toState, ref handled );
		}
		public void MailMergeWizardSendToCustom( Document document )
		{
			if ( MailMergeWizardSendToCustomHandler != null )
				MailMergeWizardSendToCustomHandler( document );
		}
		public void MailMergeDataSourceValidate( Document document, ref bool handled )
		{
			if ( MailMergeDataSourceValidateHandler != null )
				MailMergeDataSourceValidateHandler( document, ref handled );
		}
		public void MailMergeDataSourceLoad( Document document )
		{
			if ( MailMergeDataSourceLoadHandler != null )
				MailMergeDataSourceLoadHandler( document );
		}
		public void MailMergeBeforeRecordMerge( Document document, ref bool cancel )
		{
			if ( MailMergeBeforeRecordMergeHandler != null )
				MailMergeBeforeRecordMergeHandler( document, ref cancel );
		}
		/// <summary>
		/// startRecord and endRecord are copied by value, so changing them inside the handler has
		/// no effect outside it. Only cancel flows back to the caller.
		/// </summary>
		public void MailMergeBeforeMerge( Document document, int startRecord, int endRecord, ref bool cancel )
		{
			if ( MailMergeBeforeMergeHandler != null )
				MailMergeBeforeMergeHandler( document, startRecord, endRecord, ref cancel );
		}
		public void MailMergeAfterRecordMerge( Document document )
		{
			if ( MailMergeAfterRecordMergeHandler != null )
				MailMergeAfterRecordMergeHandler( document );
		}
		/// <summary>
		/// Passes both the source document and the result document to the handler, in that order.
		/// </summary>
		public void MailMergeAfterMerge( Document document, Document resultDocument )
		{
			if ( MailMergeAfterMergeHandler != null )
				MailMergeAfterMergeHandler( document, resultDocument );
		}
		public void EPostageInsert( Document document )
		{
			if ( EPostageInsertHandler != null )
				EPostageInsertHandler( document );
		}
		public void EPostagePropertyDialog( Document document )
		{
			if ( EPostagePropertyDialogHandler != null )
				EPostagePropertyDialogHandler( document );
		}
		public void WindowBeforeDoubleClick( Window window, ref bool cancel )
		{
			if ( WindowBeforeDoubleClickHandler != null )
				WindowBeforeDoubleClickHandler( window, ref cancel );
		}
		public void WindowBeforeRightClick( Window window, ref bool cancel )
		{
			if ( WindowBeforeRightClickHandler != null )
				WindowBeforeRightClickHandler( window, ref cancel );
		}
		public void WindowSelectionChange( Window window )
		{
			if ( WindowSelectionChangeHandler != null )
				WindowSelectionChangeHandler( window );
		}
		public void WindowDeactivate( Document document, IWindow window )
		{
			if ( WindowDeactivateHandler != null )
				WindowDeactivateHandler( document, window );
		}
		public void WindowActivate( Document document, IWindow window )
		{
			if ( WindowActivateHandler != null )
				WindowActivateHandler( document, window );
		}
		public void NewDocument( Document document )
		{
			if ( NewDocumentHandler != null )
				NewDocumentHandler( document );
		}
		/// <summary>
		/// Both saveAsUi and cancel are passed by ref. With no handler, both return exactly as they
		/// were received.
		/// </summary>
		public void DocumentBeforeSave( Document document, ref bool saveAsUi, ref bool cancel )
		{
			if ( DocumentBeforeSaveHandler != null )
				DocumentBeforeSaveHandler( document, ref saveAsUi, ref cancel );
		}
		public void DocumentBeforePrint( Document document, ref bool cancel )
		{
			if ( DocumentBeforePrintHandler != null )
				DocumentBeforePrintHandler( document, ref cancel );
		}
		public void DocumentBeforeClose( Document document, ref bool cancel )
		{
			if ( DocumentBeforeCloseHandler != null )
				DocumentBeforeCloseHandler( document, ref cancel );
		}
		public void DocumentOpen( Document document )
		{
			if ( DocumentOpenHandler != null )
				DocumentOpenHandler( document );
        }
        /// <summary>
        /// Takes no arguments, so this call gives the handler no information about which document
        /// changed.
        /// </summary>
        public void DocumentChange()
        {
            if( DocumentChangeHandler!= null )
                DocumentChangeHandler( );
        }
		/// <summary>
		/// Has no parameters, so nothing can flow back to the caller. The call is simply forwarded
		/// when QuitHandler is set.
		/// </summary>
		public void Quit( )
		{
			if ( QuitHandler != null )
				QuitHandler( );
		}
		/// <summary>
		/// Like Quit, it has no parameters, and the call is forwarded only if StartupHandler is
		/// set.
		/// </summary>
		public void Startup( )
		{
			if ( StartupHandler != null )
				StartupHandler( );
		}
	}
}
