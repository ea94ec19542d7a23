# make test: builds the program and the stand-ins in stubs/, then runs the tests.
# make run: starts the program under Mono with the stand-ins (on Xvfb where there is no screen).
OUT = src/bin/Debug/net48
SHIM = $(CURDIR)/stubs/display/libptyshim.so
export MONO_IOMAP = all

build: stubs/display/libptyshim.so stubs/gdi32/libGdi32.so
	dotnet build tests
	cp stubs/System.Management/bin/Debug/net48/System.Management.dll stubs/gdi32/libGdi32.so $(OUT)/

stubs/display/libptyshim.so: stubs/display/ptyshim.c
	gcc -shared -fPIC -O2 -o $@ $< -ldl

stubs/gdi32/libGdi32.so: stubs/gdi32/gdi32.c
	gcc -shared -fPIC -O2 -o $@ $< -ldl

test: build
	rm -rf /tmp/belvilia-tests-home
	xvfb-run -a env LD_PRELOAD=$(SHIM) dotnet test tests --no-build

# The display stand-in answers on COM1, the program's default port, in the program's folder.
run: build
	cd $(OUT) && (mono $(CURDIR)/stubs/display/bin/Debug/net48/Display.exe COM1 & \
	  if [ -n "$$DISPLAY" ]; then LD_PRELOAD=$(SHIM) mono BelviLia.exe; \
	  else xvfb-run -a env LD_PRELOAD=$(SHIM) mono BelviLia.exe; fi; kill $$!)

.PHONY: build test run
