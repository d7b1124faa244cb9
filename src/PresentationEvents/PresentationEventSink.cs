/*
 * Lets managed code subscribe delegates to events raised by a COM object that exposes connection
 * points. Each add method takes the lock and fetches the connection point on first use through
 * findConnectionPoint. It then advises a fresh AdviseRecord holding that one delegate, and stores
 * the record, with the cookie Advise returned, in connectionList. Each remove method scans that
 * list for the first record whose field for its event kind equals the delegate, and unadvises that
 * record's cookie. If that was the only record, it releases the connection point and nulls both
 * icp and connectionList, so the next add starts over. All event kinds share one connection point
 * and one list, so the release happens only when no record of any kind remains.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using Interop.Selection;

namespace PresentationEvents
{
	/// <summary>
	/// State lives in three fields guarded by lock(this). icpSource is set once by the constructor.
	/// icp and connectionList are created together by the first add and cleared together when the
	/// last record is removed, so they are either both null or both set.
	/// </summary>
	internal sealed class PresentationEventSink:IPresentationEvents, IDisposable
	{
        #region private members
        /// <summary>
        /// Container passed to the constructor. findConnectionPoint asks it for the connection
        /// point each time icp is null, so it is used again after every full release, not only at
        /// the first add.
        /// </summary>
        UCOMIConnectionPointContainer icpSource;
        /// <summary>
        /// Holds one AdviseRecord per successful add, in the order added, across every event kind.
        /// findConnectionPoint replaces it with a new empty list, and the remove methods treat null
        /// as zero records.
        /// </summary>
        ArrayList connectionList;
        /// <summary>
        /// Null until the first add, and null again after the last record is removed. The add
        /// methods test it to decide whether to call findConnectionPoint.
        /// </summary>
        UCOMIConnectionPoint icp;
        #endregion private members

        /// <summary>
        /// Looks up the connection point for the fixed interface ID below and starts a new record
        /// list. Callers run it only while holding the lock and only while icp is null. If
        /// FindConnectionPoint throws, icp stays null and connectionList is untouched, so a later
        /// add simply tries the lookup again.
        /// </summary>
        private void findConnectionPoint()
        {
            // FindConnectionPoint returns the connection point through an out parameter, so a
            // local receives it before the field is set.
            UCOMIConnectionPoint tmp;
            // The interface ID is built from the literal here and passed by ref, as the
            // FindConnectionPoint signature requires; the value is used as given.
            Guid iidSource = new Guid( "914934C2-5A91-11CF-8700-00AA0060263B" );
            this.icpSource.FindConnectionPoint( ref iidSource, out tmp );
            // icp is assigned before the list is created, so after a normal return both fields are
            // non-null.
            this.icp = tmp;

            // connectionList is null whenever icp is null, because the remove methods clear both
            // together, so replacing it here drops no records.
            this.connectionList = new ArrayList();
        }


        /// <summary>
        /// Subscribes eh to SlideShowOnPrevious by advising a new AdviseRecord as its own sink.
        /// Each call makes a separate record and cookie, even for a delegate already added, so
        /// adding the same handler twice needs two removes. Example: the first add on a fresh sink
        /// calls findConnectionPoint, then Advise; a second add skips the lookup and appends a
        /// second record.
        /// </summary>
        public void add_SlideShowOnPrevious( SlideShowOnPreviousHandler eh )
        {
            // lock(this) makes the null test, the lookup, Advise and the append atomic with
            // respect to every other add and remove on this instance, all of which share icp and
            // connectionList.
            lock( this )
            {
                // icp is null before the first add and again after the last record is removed; in
                // both cases connectionList is null too, so both are recreated by the lookup.
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                // Cookie that identifies this advise on the connection point; the matching remove
                // passes it back to Unadvise.
                int cookie;
                // Advise runs before the record is stored, so if it throws, the list is unchanged.
                this.icp.Advise( connection, out cookie );

                // The cookie is kept on the record so the matching remove can unadvise exactly
                // this subscription and no other.
                connection.cookie = cookie;
                // Only this one handler field is set. Each remove method tests only the field for
                // its own event kind, so this record can match only remove_SlideShowOnPrevious.
                connection.SlideShowOnPreviousEventHandler = eh;
                // New records go to the end of the list and removes search from index 0, so of
                // several records holding the same delegate, the oldest is removed first.
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from SlideShowOnPrevious. Only the first matching record is removed and
        /// unadvised. A handler that matches nothing leaves the list and the connection point
        /// unchanged. connectionList is non-null only between the first add and the removal of the
        /// last record; while it is null this does nothing.
        /// </summary>
        public void remove_SlideShowOnPrevious( SlideShowOnPreviousHandler eh )
        {
            // Uses the same lock as the add methods, so a remove cannot see a record that has been
            // advised but not yet appended.
            lock( this )
            {
                // Count is read once, before the loop. Because the loop breaks right after
                // RemoveAt, this stale bound is never used to index the shortened list. size also
                // tells whether the matched record was the only one.
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // The null test comes first because records made by the other add methods
                    // leave this field null. Delegate Equals compares target and method, so a new
                    // delegate built for the same method on the same object still matches.
                    if( connection.SlideShowOnPreviousEventHandler != null
                        && connection.SlideShowOnPreviousEventHandler.Equals( eh ) )
                    {
                        // The record is taken out of the list before the connection point is asked
                        // to drop its cookie.
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // size is the count before RemoveAt, so size <= 1 means the list is
                            // now empty. Example: with two records, removing one sees size 2 and
                            // keeps icp; removing the other sees size 1 and releases it.
                            Marshal.ReleaseComObject( this.icp );
                            // Clearing icp makes the next add go through findConnectionPoint.
                            this.icp = null;
                            // connectionList is nulled along with icp, keeping the rule that both
                            // are null or both are set.
                            this.connectionList = null;
                        }
                        // Stopping at the first match means each duplicate subscription of the
                        // same delegate needs its own remove call.
                        break;
                    }
                }
            }
        }


        /// <summary>
        /// Subscribes eh to SlideShowOnNext with the same steps as the other add methods. The
        /// lookup runs only while icp is null, then a new record is advised and appended with only
        /// SlideShowOnNextEventHandler set.
        /// </summary>
        public void add_SlideShowOnNext( SlideShowOnNextHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise hands the record itself to the connection point as the sink object, so
                // each add puts one more sink on the same connection point.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowOnNextEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Removes the first record whose SlideShowOnNextEventHandler equals eh. If no record
        /// matches, nothing changes. While connectionList is null, size is 0 and the loop does not
        /// run.
        /// </summary>
        public void remove_SlideShowOnNext( SlideShowOnNextHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Records added for any other event kind leave this field null and are
                    // skipped.
                    if( connection.SlideShowOnNextEventHandler != null
                        && connection.SlideShowOnNextEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Reached only when this was the last record of any kind, since every
                            // event kind shares icp.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }


        /// <summary>
        /// Subscribes eh to PresentationSync. A null eh is stored as given, and such a record is
        /// never matched by remove_PresentationSync, because the match requires a non-null field.
        /// </summary>
        public void add_PresentationSync( PresentationSyncHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // If findConnectionPoint has just run, this is the first Advise on the newly
                // fetched connection point.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationSyncEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from PresentationSync by unadvising the cookie saved when the matching
        /// record was added.
        /// </summary>
        public void remove_PresentationSync( PresentationSyncHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Example: with records [SlideShowBegin A, PresentationSync B], removing B
                    // skips index 0 because its PresentationSync field is null. It matches index 1
                    // and, since size is 2, keeps the connection point.
                    if( connection.PresentationSyncEventHandler != null
                        && connection.PresentationSyncEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Before this point the list is already empty and the cookie
                            // unadvised, so the connection point has no sinks from this instance
                            // left.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to AfterPresentationOpen, adding one new record per call, with the lookup
        /// done first only if no connection point is held.
        /// </summary>
        public void add_AfterPresentationOpen( AfterPresentationOpenHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Example: after three adds of any kinds, the list holds three records carrying
                // three cookies from this same connection point.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.AfterPresentationOpenEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from AfterPresentationOpen. Only the first match found from index 0 is
        /// removed; a later record holding the same delegate stays advised.
        /// </summary>
        public void remove_AfterPresentationOpen( AfterPresentationOpenHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    if( connection.AfterPresentationOpenEventHandler != null
                        && connection.AfterPresentationOpenEventHandler.Equals( eh ) )
                    {
                        // RemoveAt shifts later records down by one. This does no harm here
                        // because the loop ends right after.
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // After this release, the next add of any kind fetches the connection
                            // point again through icpSource.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to AfterNewPresentation. The record stored here carries only
        /// AfterNewPresentationEventHandler and the cookie from this Advise.
        /// </summary>
        public void add_AfterNewPresentation( AfterNewPresentationHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The cookie returned here is the only way the matching remove can later detach
                // this record from the connection point.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.AfterNewPresentationEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from AfterNewPresentation, matching by the
        /// AfterNewPresentationEventHandler field only.
        /// </summary>
        public void remove_AfterNewPresentation( AfterNewPresentationHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    if( connection.AfterNewPresentationEventHandler != null
                        && connection.AfterNewPresentationEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // ReleaseComObject decrements the runtime callable wrapper's reference
                            // count for the connection point. The field is cleared next, so no
                            // later call goes through the released wrapper.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to SlideShowNextClick. As in every add, the record is appended only after
        /// Advise succeeds.
        /// </summary>
        public void add_SlideShowNextClick( SlideShowNextClickHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The record, not eh, is what is registered with the connection point; eh is
                // reached only through the record's field.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowNextClickEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from SlideShowNextClick. A delegate that was never added, or was already
        /// removed, finds no match and leaves everything unchanged.
        /// </summary>
        public void remove_SlideShowNextClick( SlideShowNextClickHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only a record added through add_SlideShowNextClick can pass this test.
                    if( connection.SlideShowNextClickEventHandler != null
                        && connection.SlideShowNextClickEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Example: one SlideShowNextClick record and nothing else gives size
                            // 1, so removing it releases the connection point.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
        


        /// <summary>
        /// Subscribes eh to PresentationBeforeSave, creating a new record and cookie even if the
        /// same delegate is already in the list.
        /// </summary>
        public void add_PresentationBeforeSave( PresentationBeforeSaveHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // When icp was already held, this Advise reuses the connection point that earlier
                // adds of any kind fetched.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationBeforeSaveEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from PresentationBeforeSave. Records of other kinds in the list keep the
        /// connection point alive after this removal.
        /// </summary>
        public void remove_PresentationBeforeSave( PresentationBeforeSaveHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Equals is called on the stored delegate with eh as argument; the null test
                    // before it skips records of other kinds.
                    if( connection.PresentationBeforeSaveEventHandler != null
                        && connection.PresentationBeforeSaveEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Runs only when size was 1, that is, when the list held exactly the
                            // record just removed.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to ColorSchemeChanged by advising and appending a record that holds only
        /// ColorSchemeChangedEventHandler.
        /// </summary>
        public void add_ColorSchemeChanged( ColorSchemeChangedHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise runs while the lock is held, so no remove on this instance can release
                // icp between the null test and this call.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.ColorSchemeChangedEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from ColorSchemeChanged, removing and unadvising at most one record per
        /// call.
        /// </summary>
        public void remove_ColorSchemeChanged( ColorSchemeChangedHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Example: if eh was added twice, the first call removes the record at the
                    // lower index, and a second call is needed for the other.
                    if( connection.ColorSchemeChangedEventHandler != null
                        && connection.ColorSchemeChangedEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // The connection point is released only after the last cookie has been
                            // unadvised.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
   

        /// <summary>
        /// Subscribes eh to SlideSelectionChanged. A first add on a fresh or fully released sink
        /// goes through findConnectionPoint before Advise.
        /// </summary>
        public void add_SlideSelectionChanged( SlideSelectionChangedHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // If Advise throws, the lookup done just before still leaves icp set and an empty
                // list, so a later add skips the lookup.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideSelectionChangedEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from SlideSelectionChanged. With connectionList null, size is 0 and the
        /// call returns without touching icp.
        /// </summary>
        public void remove_SlideSelectionChanged( SlideSelectionChangedHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // The field tested here is set only by add_SlideSelectionChanged, so records
                    // of other kinds never match.
                    if( connection.SlideSelectionChangedEventHandler != null
                        && connection.SlideSelectionChangedEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Clearing follows the release so that icp is never left pointing at a
                            // released wrapper.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
     

        /// <summary>
        /// Subscribes eh to PresentationPrint, with the lookup, Advise and append done under one
        /// lock.
        /// </summary>
        public void add_PresentationPrint( PresentationPrintHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Every record shares this one connection point, whatever event kind it was added
                // for.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationPrintEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from PresentationPrint, unadvising the cookie of the first matching
        /// record.
        /// </summary>
        public void remove_PresentationPrint( PresentationPrintHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Delegate equality here means the same target and method; a delegate made for
                    // a different method never matches.
                    if( connection.PresentationPrintEventHandler != null
                        && connection.PresentationPrintEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Example: records [PresentationPrint P, SlideShowEnd E], removing P
                            // sees size 2 and keeps icp; E remains advised.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to SlideShowEnd, appending one record per call and fetching the connection
        /// point first only while icp is null.
        /// </summary>
        public void add_SlideShowEnd( SlideShowEndHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The out cookie is read into a local before the record gets it, because a field
                // cannot be declared inline here.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowEndEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from SlideShowEnd. Removal stops after the first match, so the scan cost
        /// is at most the list length.
        /// </summary>
        public void remove_SlideShowEnd( SlideShowEndHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Records whose SlideShowEndEventHandler is null are passed over without
                    // calling Equals.
                    if( connection.SlideShowEndEventHandler != null
                        && connection.SlideShowEndEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Reached only when the removed record was the last in the list,
                            // whatever kinds were added before.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to SlideShowNextSlide. Each call advises a separate record, so duplicates
        /// are kept, not merged.
        /// </summary>
        public void add_SlideShowNextSlide( SlideShowNextSlideHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // A new record gets its own cookie from this Advise; cookies of earlier records
                // are unaffected.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowNextSlideEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from SlideShowNextSlide by removing its first matching record and
        /// unadvising that record's cookie.
        /// </summary>
        public void remove_SlideShowNextSlide( SlideShowNextSlideHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only records whose SlideShowNextSlideEventHandler is set can pass; the other
                    // handler fields are ignored.
                    if( connection.SlideShowNextSlideEventHandler != null
                        && connection.SlideShowNextSlideEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // After the release, both icp and connectionList are cleared, so later
                            // removes see size 0 and do nothing.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to SlideShowNextBuild, storing it alone in a new record together with that
        /// record's cookie.
        /// </summary>
        public void add_SlideShowNextBuild( SlideShowNextBuildHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise is the step that registers the record; appending it to the list
                // afterwards only lets the remove methods find it.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowNextBuildEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from SlideShowNextBuild. Records of other kinds are left in place and
        /// keep icp alive.
        /// </summary>
        public void remove_SlideShowNextBuild( SlideShowNextBuildHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Example: with records [SlideShowNextBuild X, SlideShowNextBuild X], the
                    // match is index 0; size is 2, so icp is kept and one record remains.
                    if( connection.SlideShowNextBuildEventHandler != null
                        && connection.SlideShowNextBuildEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Released only when the list held just the record removed above.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to SlideShowBegin through the same lookup, Advise and append steps as
        /// every other add method.
        /// </summary>
        public void add_SlideShowBegin( SlideShowBeginHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // If icp was cleared by an earlier remove, it was just refetched above, so this
                // Advise always has a connection point to use.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.SlideShowBeginEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from SlideShowBegin. A handler that was never added leaves the list and
        /// icp as they were.
        /// </summary>
        public void remove_SlideShowBegin( SlideShowBeginHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // The field is non-null only on records made by add_SlideShowBegin.
                    if( connection.SlideShowBeginEventHandler != null
                        && connection.SlideShowBeginEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // The list is empty at this point, so releasing the connection point
                            // drops nothing still in use.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
   

        /// <summary>
        /// Subscribes eh to WindowDeactivate with one new advised record per call.
        /// </summary>
        public void add_WindowDeactivate( WindowDeactivateHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise runs under the lock, so the connection point cannot be released by a
                // remove while this record is being added.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.WindowDeactivateEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from WindowDeactivate. Only the first matching record is removed and
        /// unadvised.
        /// </summary>
        public void remove_WindowDeactivate( WindowDeactivateHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Records added for other event kinds have this field null and are skipped.
                    if( connection.WindowDeactivateEventHandler != null
                        && connection.WindowDeactivateEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Reached only when the removed record was the only one of any kind.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to WindowActivate. The new record carries only WindowActivateEventHandler
        /// and its cookie.
        /// </summary>
        public void add_WindowActivate( WindowActivateHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Each Advise adds a further sink, so N adds of any kinds mean N sinks on the
                // connection point.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.WindowActivateEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
     

        /// <summary>
        /// Unsubscribes eh from WindowActivate, using the cookie saved on the matching record.
        /// </summary>
        public void remove_WindowActivate( WindowActivateHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Matching uses delegate equality, not reference identity, so an equal
                    // delegate built elsewhere still finds the record.
                    if( connection.WindowActivateEventHandler != null
                        && connection.WindowActivateEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Example: one WindowActivate record gives size 1; removing it
                            // releases icp, and the next add fetches a new one.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to PresentationNewSlide. The append happens after Advise, so a failed
        /// Advise leaves no record behind.
        /// </summary>
        public void add_PresentationNewSlide( PresentationNewSlideHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The record object is passed as the sink; the handler field is filled in after
                // this call returns.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationNewSlideEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from PresentationNewSlide. With no records at all, size is 0 and nothing
        /// happens.
        /// </summary>
        public void remove_PresentationNewSlide( PresentationNewSlideHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only records from add_PresentationNewSlide have this field set.
                    if( connection.PresentationNewSlideEventHandler != null
                        && connection.PresentationNewSlideEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // The release runs only for the last record, because every event kind
                            // shares the one connection point.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
   

        /// <summary>
        /// Subscribes eh to NewPresentation, adding a new record even if an equal delegate is
        /// already stored.
        /// </summary>
        public void add_NewPresentation( NewPresentationHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The connection point is the one held in icp, fetched by the first add since the
                // last full release.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.NewPresentationEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from NewPresentation. Each call removes one record at most, starting
        /// from the oldest.
        /// </summary>
        public void remove_NewPresentation( NewPresentationHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Records of every other kind have this field null and fail the test without
                    // calling Equals.
                    if( connection.NewPresentationEventHandler != null
                        && connection.NewPresentationEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // size <= 1 here is the only path that releases the connection point.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to PresentationOpen with the same steps as every add: lookup if needed,
        /// Advise, then append.
        /// </summary>
        public void add_PresentationOpen( PresentationOpenHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Example: on a fresh sink this call follows findConnectionPoint, so the list it
                // appends to was just created empty.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationOpenEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from PresentationOpen by unadvising the first matching record's cookie.
        /// </summary>
        public void remove_PresentationOpen( PresentationOpenHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Example: with records [PresentationOpen A, PresentationOpen B], removing B
                    // skips index 0, because A is not equal to B, and matches index 1.
                    if( connection.PresentationOpenEventHandler != null
                        && connection.PresentationOpenEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Runs only when the list held exactly this one record before
                            // RemoveAt.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to PresentationSave. The record stores only PresentationSaveEventHandler,
        /// so only remove_PresentationSave can find it.
        /// </summary>
        public void add_PresentationSave( PresentationSaveHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise failures surface here, before the record is added to the list.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationSaveEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes eh from PresentationSave. When no record matches, icp and connectionList
        /// are left as they were.
        /// </summary>
        public void remove_PresentationSave( PresentationSaveHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only a record added through add_PresentationSave has this field non-null.
                    if( connection.PresentationSaveEventHandler != null
                        && connection.PresentationSaveEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // After this point no record remains, and the next add fetches the
                            // connection point again.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to PresentationClose, appending a new record advised on the shared
        /// connection point.
        /// </summary>
        public void add_PresentationClose( PresentationCloseHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // This record is one more sink among any already advised for other event kinds.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.PresentationCloseEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from PresentationClose, removing at most one record per call.
        /// </summary>
        public void remove_PresentationClose( PresentationCloseHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // The null test skips records of other kinds before delegate equality is
                    // checked.
                    if( connection.PresentationCloseEventHandler != null
                        && connection.PresentationCloseEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Released only when size was 1, that is, when the list is now empty.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }

        

        /// <summary>
        /// Subscribes eh to WindowBeforeDoubleClick with its own record and cookie.
        /// </summary>
        public void add_WindowBeforeDoubleClick( WindowBeforeDoubleClickHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // Advise is called under the lock, after icp has been made non-null above.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.WindowBeforeDoubleClickEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
     

        /// <summary>
        /// Unsubscribes eh from WindowBeforeDoubleClick. A second equal subscription stays until a
        /// further remove call.
        /// </summary>
        public void remove_WindowBeforeDoubleClick( WindowBeforeDoubleClickHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only records added for WindowBeforeDoubleClick carry this field.
                    if( connection.WindowBeforeDoubleClickEventHandler != null
                        && connection.WindowBeforeDoubleClickEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Reached only after the last record of any kind has been removed and
                            // unadvised.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to WindowBeforeRightClick, advising and appending one new record per call.
        /// </summary>
        public void add_WindowBeforeRightClick( WindowBeforeRightClickHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // The cookie from this call is the only handle the matching remove has on this
                // subscription.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.WindowBeforeRightClickEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
    

        /// <summary>
        /// Unsubscribes eh from WindowBeforeRightClick by unadvising its first matching record.
        /// </summary>
        public void remove_WindowBeforeRightClick( WindowBeforeRightClickHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Records of other kinds have this field null and are skipped.
                    if( connection.WindowBeforeRightClickEventHandler != null
                        && connection.WindowBeforeRightClickEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Example: with records [WindowBeforeRightClick R, WindowActivate W],
                            // removing R sees size 2, so icp is kept for W.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

        /// <summary>
        /// Subscribes eh to WindowSelectionChange. It takes a SelectionChangedHandler, whose type
        /// name differs from the event name, and stores it in WindowSelectionChangeEventHandler.
        /// </summary>
        public void add_WindowSelectionChange( SelectionChangedHandler eh )
        {
            lock( this )
            {
                if (this.icp == null)
                {
                    this.findConnectionPoint();
                }

                // add this connection to list
                AdviseRecord connection = new AdviseRecord();
                int cookie;
                // As in every add, the record is registered here and becomes findable by remove
                // only after the append below.
                this.icp.Advise( connection, out cookie );

                connection.cookie = cookie;
                connection.WindowSelectionChangeEventHandler = eh;
                this.connectionList.Add( connection );
            }
        }
   

        /// <summary>
        /// Unsubscribes a SelectionChangedHandler from WindowSelectionChange, removing only the
        /// first matching record.
        /// </summary>
        public void remove_WindowSelectionChange( SelectionChangedHandler eh )
        {
            lock( this )
            {
                int size = this.connectionList == null ? 0 : this.connectionList.Count;
                
                for( int i=0; i<size; ++i )
                {
                    // get connection
                    AdviseRecord connection = (AdviseRecord) this.connectionList[i];
                    // Only records from add_WindowSelectionChange set this field, so delegates
                    // added for other events never match.
                    if( connection.WindowSelectionChangeEventHandler != null
                        && connection.WindowSelectionChangeEventHandler.Equals( eh ) )
                    {
                        this.connectionList.RemoveAt( i );
                        // remove handler
                        this.icp.Unadvise( connection.cookie );
                        // remove CP if the last handler is removed
                        if( size <= 1 ) 
                        {
                            // Runs only when the removed record was the last one, leaving icp and
                            // connectionList null together.
                            Marshal.ReleaseComObject( this.icp );
                            this.icp = null;
                            this.connectionList = null;
                        }
                        break;
                    }
                }
            }
        }
    

		/// <summary>
		/// Constructor
		/// </summary>
        public PresentationEventSink( object connection_point_container ) : base ()
        {
            // The cast fails with InvalidCastException if the object does not support the
            // container interface. A null argument passes the cast and fails only later, when the
            // first add calls findConnectionPoint.
            icpSource = (UCOMIConnectionPointContainer) connection_point_container;
        }


        #region IDisposable メンバ
        /// <summary>
        /// Only suppresses finalization. Advised records and the connection point are released
        /// through the remove methods, not here.
        /// </summary>
        public void Dispose()
        {
            GC.SuppressFinalize( this );
        }

        #endregion
    }
}
