/*
 * Stand-in for the Windows user32.dll and kernel32.dll entry points that the OK buttons of
 * Forms 3, 4, 5, 6, 7 and 18 declare to place their confirmation box. Mono has no
 * GetCurrentThreadId, SetWindowsHookEx or UnhookWindowsHookEx, so the program's .config maps
 * both libraries to this one (<dllmap>). The hook is never called: the box is shown where the
 * toolkit puts it, merely not moved.
 */
#define _GNU_SOURCE
#include <unistd.h>
#include <sys/syscall.h>

/* The real id of the calling thread. */
int GetCurrentThreadId(void) { return (int)syscall(SYS_gettid); }

/* A non-zero instance handle, so that the code takes its normal path. */
void *GetWindowLong(void *hwnd, int index) { (void)index; return hwnd ? hwnd : (void *)1; }
void *GetWindowLongA(void *hwnd, int index) { return GetWindowLong(hwnd, index); }
void *GetWindowLongW(void *hwnd, int index) { return GetWindowLong(hwnd, index); }

/* A non-zero hook handle: the confirmation box is then shown. */
int SetWindowsHookEx(int id, void *proc, void *module, int thread) { (void)id; (void)proc; (void)module; (void)thread; return 1; }
int SetWindowsHookExA(int id, void *proc, void *module, int thread) { return SetWindowsHookEx(id, proc, module, thread); }
int SetWindowsHookExW(int id, void *proc, void *module, int thread) { return SetWindowsHookEx(id, proc, module, thread); }

int SetWindowPos(void *hwnd, void *after, int x, int y, int cx, int cy, int flags) { return 1; }
int UnhookWindowsHookEx(int hook) { (void)hook; return 1; }
