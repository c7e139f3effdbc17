/* Stand-in for SoftAd.dll, the ad service that Form1 calls through Module1's Declares.
   It shows no ad: it takes the window and menu it is handed and leaves them as they are. */
int SA_Initialize(void *hWnd, void *hMenu, int fc, int softId) { return 0; }
void SA_Cleanup(void) {}
void SA_InitMenuItem(void *mi) {}
void SA_DrawMenuItem(void *di) {}
