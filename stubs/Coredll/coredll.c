/* Stand-in for Coredll.dll, the Pocket PC core library, built as libCoredll.so.
 * There is no input panel window here: FindWindow finds nothing, and the window, DC and pixel
 * calls answer as for a missing window. The input-method calls succeed and keep the state they
 * are given. Only the functions that PPCImeSetup.vb declares are exported. */
#include <stdint.h>

typedef struct { unsigned char bytes[16]; } guid_t;

static guid_t current_im;
static struct { int32_t conversion, sentence; } ime_context;

int32_t SipShowIM(int32_t flags) { (void)flags; return 1; }
int32_t SipGetCurrentIM(guid_t *clsid) { *clsid = current_im; return 1; }
int32_t SipSetCurrentIM(guid_t *clsid) { current_im = *clsid; return 1; }

void *ImmGetContext(void *hwnd) { (void)hwnd; return &ime_context; }
int32_t ImmReleaseContext(void *hwnd, void *himc) { (void)hwnd; return himc == &ime_context; }
int32_t ImmSetConversionStatus(void *himc, int32_t conversion, int32_t sentence)
{
    if (himc != &ime_context) return 0;
    ime_context.conversion = conversion;
    ime_context.sentence = sentence;
    return 1;
}

void *FindWindow(const char *class_name, const char *window_name) { (void)class_name; (void)window_name; return 0; }
void *GetWindow(void *hwnd, int32_t cmd) { (void)hwnd; (void)cmd; return 0; }
void *GetDC(void *hwnd) { (void)hwnd; return 0; }
void ReleaseDC(void *hwnd, void *hdc) { (void)hwnd; (void)hdc; }
int32_t GetPixel(void *hdc, int32_t x, int32_t y) { (void)hdc; (void)x; (void)y; return -1; /* CLR_INVALID */ }
int32_t SendMessage(void *hwnd, int32_t msg, int32_t wparam, int32_t lparam)
{ (void)hwnd; (void)msg; (void)wparam; (void)lparam; return 0; }
