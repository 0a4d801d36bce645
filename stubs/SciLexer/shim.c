/* Stand-in for user32 and kernel32 (Windows DLLs): built as libuser32.so and libkernel32.so, it
   only forwards the entry points the program declares to the Shared functions of SciLexer.Editor
   in SciLexer.dll, which lies in the same folder, through Mono's embedding API. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdint.h>
#include <stdio.h>
#include <string.h>

typedef void *(*get_fn)(void);
typedef void *(*open_fn)(void *, const char *);
typedef void *(*image_fn)(void *);
typedef void *(*class_fn)(void *, const char *, const char *);
typedef void *(*method_fn)(void *, const char *, int);
typedef void *(*thunk_fn)(void *);

static void *editor_method(const char *name, int args)
{
    static void *klass;
    if (!klass) {
        Dl_info self;
        char path[4096];
        dladdr((void *)editor_method, &self);
        snprintf(path, sizeof path, "%s", self.dli_fname);
        char *slash = strrchr(path, '/');
        snprintf(slash ? slash + 1 : path, sizeof path - (slash ? slash + 1 - path : 0), "SciLexer.dll");
        void *domain = ((get_fn)dlsym(RTLD_DEFAULT, "mono_domain_get"))();
        void *assembly = ((open_fn)dlsym(RTLD_DEFAULT, "mono_domain_assembly_open"))(domain, path);
        void *image = ((image_fn)dlsym(RTLD_DEFAULT, "mono_assembly_get_image"))(assembly);
        klass = ((class_fn)dlsym(RTLD_DEFAULT, "mono_class_from_name"))(image, "SciLexer", "Editor");
    }
    void *method = ((method_fn)dlsym(RTLD_DEFAULT, "mono_class_get_method_from_name"))(klass, name, args);
    return ((thunk_fn)dlsym(RTLD_DEFAULT, "mono_method_get_unmanaged_thunk"))(method);
}

#define FORWARD(name, count, params, args)                                   \
    intptr_t name params                                                     \
    {                                                                        \
        static void *thunk;                                                  \
        void *error = 0;                                                     \
        if (!thunk) thunk = editor_method(#name, count);                     \
        return ((intptr_t(*)())thunk) args;                                  \
    }

FORWARD(SendMessage, 4, (intptr_t h, intptr_t m, intptr_t w, intptr_t l), (h, m, w, l, &error))
FORWARD(CreateWindowEx, 12,
        (intptr_t a, intptr_t b, intptr_t c, intptr_t d, intptr_t e, intptr_t f, intptr_t g, intptr_t h, intptr_t i, intptr_t j, intptr_t k, intptr_t l),
        (a, b, c, d, e, f, g, h, i, j, k, l, &error))
FORWARD(SetWindowPos, 7, (intptr_t a, intptr_t b, intptr_t c, intptr_t d, intptr_t e, intptr_t f, intptr_t g), (a, b, c, d, e, f, g, &error))
FORWARD(SetFocus, 1, (intptr_t h), (h, &error))
FORWARD(GetSystemMetrics, 1, (intptr_t i), (i, &error))
FORWARD(LoadLibrary, 1, (intptr_t name), (name, &error))
